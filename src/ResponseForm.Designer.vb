<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResponseForm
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
        Me.btnPrihvati = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_FC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_DODATNIOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ROK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCDostupnost = New DevExpress.XtraGrid.GridControl()
        Me.gvDostupnost = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col2RMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2RMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2RMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2RMZ_DATDOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2RMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2ART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2RMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2DOSTUPNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col2POSTOTAK = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCDostupnost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDostupnost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrihvati
        '
        Me.btnPrihvati.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrihvati.Location = New System.Drawing.Point(602, 402)
        Me.btnPrihvati.Name = "btnPrihvati"
        Me.btnPrihvati.Size = New System.Drawing.Size(96, 32)
        Me.btnPrihvati.TabIndex = 17
        Me.btnPrihvati.Text = "prihvati"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 402)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 18
        Me.btnIzlaz.Text = "Izlaz"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 31)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(686, 365)
        Me.GControl.TabIndex = 19
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colP_NAZIV})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 0
        Me.colRMZ_DOK.Width = 126
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 1
        Me.colRMZ_DATDOK.Width = 149
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 2
        Me.colP_NAZIV.Width = 329
        '
        'lblTip
        '
        Me.lblTip.Location = New System.Drawing.Point(12, 12)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(345, 13)
        Me.lblTip.TabIndex = 20
        Me.lblTip.Text = "Postojeće stavke će biti obrisane i kreirat će se nove na osnovu servisa."
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(82, 31)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(686, 365)
        Me.GCSta.TabIndex = 21
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        Me.GCSta.Visible = False
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colAGP_NAZIV, Me.colRMS_ULAZ, Me.colRMS_FC, Me.colRMS_NC, Me.colRMS_MARZA, Me.colRMS_VPC, Me.colRMS_MPC, Me.colRMS_ULAZNV, Me.colRMS_DODATNIOPIS, Me.colRMS_ROK})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZNV", Nothing, "{0:n2}", CType(0D, Decimal))})
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsFilter.AllowFilterEditor = False
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsSelection.MultiSelect = True
        Me.GVSta.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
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
        Me.colRMS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 1
        Me.colRMS_SIFRA.Width = 57
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.Visible = True
        Me.colART_KATBR.VisibleIndex = 2
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 3
        Me.colART_NAZIV.Width = 101
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.Width = 60
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colAGP_NAZIV.Visible = True
        Me.colAGP_NAZIV.VisibleIndex = 4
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
        Me.colRMS_ULAZ.Visible = True
        Me.colRMS_ULAZ.VisibleIndex = 5
        Me.colRMS_ULAZ.Width = 49
        '
        'colRMS_FC
        '
        Me.colRMS_FC.DisplayFormat.FormatString = "n2"
        Me.colRMS_FC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_FC.FieldName = "RMS_FC"
        Me.colRMS_FC.Name = "colRMS_FC"
        Me.colRMS_FC.OptionsColumn.AllowEdit = False
        Me.colRMS_FC.OptionsColumn.AllowFocus = False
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
        Me.colRMS_NC.Visible = True
        Me.colRMS_NC.VisibleIndex = 6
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
        Me.colRMS_MARZA.OptionsColumn.ShowInCustomizationForm = False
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
        Me.colRMS_VPC.OptionsColumn.ShowInCustomizationForm = False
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
        Me.colRMS_ULAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZNV", "{0:n2}", CType(0D, Decimal))})
        Me.colRMS_ULAZNV.Width = 61
        '
        'colRMS_DODATNIOPIS
        '
        Me.colRMS_DODATNIOPIS.DisplayFormat.FormatString = "n2"
        Me.colRMS_DODATNIOPIS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_DODATNIOPIS.FieldName = "RMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.Name = "colRMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowEdit = False
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowFocus = False
        Me.colRMS_DODATNIOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMS_DODATNIOPIS.Visible = True
        Me.colRMS_DODATNIOPIS.VisibleIndex = 7
        '
        'colRMS_ROK
        '
        Me.colRMS_ROK.Caption = "Rok"
        Me.colRMS_ROK.FieldName = "RMS_ROK"
        Me.colRMS_ROK.Name = "colRMS_ROK"
        Me.colRMS_ROK.OptionsColumn.AllowEdit = False
        Me.colRMS_ROK.OptionsColumn.AllowFocus = False
        '
        'GCDostupnost
        '
        Me.GCDostupnost.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCDostupnost.Location = New System.Drawing.Point(153, 57)
        Me.GCDostupnost.MainView = Me.gvDostupnost
        Me.GCDostupnost.Name = "GCDostupnost"
        Me.GCDostupnost.Size = New System.Drawing.Size(686, 365)
        Me.GCDostupnost.TabIndex = 22
        Me.GCDostupnost.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDostupnost})
        Me.GCDostupnost.Visible = False
        '
        'gvDostupnost
        '
        Me.gvDostupnost.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col2RMZ_ID, Me.col2RMZ_DOK, Me.col2RMZ_DATDOK, Me.col2RMZ_DATDOKPRATECI, Me.col2RMS_SIFRA, Me.col2ART_NAZIV, Me.col2RMS_IZLAZ, Me.col2DOSTUPNO, Me.col2POSTOTAK})
        Me.gvDostupnost.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvDostupnost.GridControl = Me.GCDostupnost
        Me.gvDostupnost.GroupCount = 1
        Me.gvDostupnost.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Average, "POSTOTAK", Nothing, "(POSTOTAK: {0:n2})")})
        Me.gvDostupnost.Name = "gvDostupnost"
        Me.gvDostupnost.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvDostupnost.OptionsView.ShowAutoFilterRow = True
        Me.gvDostupnost.OptionsView.ShowFooter = True
        Me.gvDostupnost.OptionsView.ShowIndicator = False
        Me.gvDostupnost.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.col2RMZ_DOK, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.col2DOSTUPNO, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'col2RMZ_ID
        '
        Me.col2RMZ_ID.Caption = "ID"
        Me.col2RMZ_ID.FieldName = "RMZ_ID"
        Me.col2RMZ_ID.Name = "col2RMZ_ID"
        '
        'col2RMZ_DOK
        '
        Me.col2RMZ_DOK.FieldName = "RMZ_DOK"
        Me.col2RMZ_DOK.Name = "col2RMZ_DOK"
        Me.col2RMZ_DOK.OptionsColumn.AllowEdit = False
        Me.col2RMZ_DOK.OptionsColumn.AllowFocus = False
        Me.col2RMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col2RMZ_DOK.Visible = True
        Me.col2RMZ_DOK.VisibleIndex = 0
        '
        'col2RMZ_DATDOK
        '
        Me.col2RMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.col2RMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.col2RMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.col2RMZ_DATDOK.Name = "col2RMZ_DATDOK"
        Me.col2RMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.col2RMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.col2RMZ_DATDOK.OptionsFilter.AllowAutoFilter = False
        Me.col2RMZ_DATDOK.OptionsFilter.AllowFilter = False
        Me.col2RMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col2RMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.col2RMZ_DATDOK.Visible = True
        Me.col2RMZ_DATDOK.VisibleIndex = 0
        '
        'col2RMZ_DATDOKPRATECI
        '
        Me.col2RMZ_DATDOKPRATECI.DisplayFormat.FormatString = "d"
        Me.col2RMZ_DATDOKPRATECI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.col2RMZ_DATDOKPRATECI.FieldName = "RMZ_DATDOKPRATECI"
        Me.col2RMZ_DATDOKPRATECI.Name = "col2RMZ_DATDOKPRATECI"
        Me.col2RMZ_DATDOKPRATECI.OptionsColumn.AllowEdit = False
        Me.col2RMZ_DATDOKPRATECI.OptionsColumn.AllowFocus = False
        Me.col2RMZ_DATDOKPRATECI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col2RMZ_DATDOKPRATECI.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        '
        'col2RMS_SIFRA
        '
        Me.col2RMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.col2RMS_SIFRA.Name = "col2RMS_SIFRA"
        Me.col2RMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.col2RMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.col2RMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col2RMS_SIFRA.Visible = True
        Me.col2RMS_SIFRA.VisibleIndex = 1
        '
        'col2ART_NAZIV
        '
        Me.col2ART_NAZIV.FieldName = "ART_NAZIV"
        Me.col2ART_NAZIV.Name = "col2ART_NAZIV"
        Me.col2ART_NAZIV.OptionsColumn.AllowEdit = False
        Me.col2ART_NAZIV.OptionsColumn.AllowFocus = False
        Me.col2ART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col2ART_NAZIV.Visible = True
        Me.col2ART_NAZIV.VisibleIndex = 2
        '
        'col2RMS_IZLAZ
        '
        Me.col2RMS_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.col2RMS_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col2RMS_IZLAZ.FieldName = "RMS_IZLAZ"
        Me.col2RMS_IZLAZ.Name = "col2RMS_IZLAZ"
        Me.col2RMS_IZLAZ.OptionsColumn.AllowEdit = False
        Me.col2RMS_IZLAZ.OptionsColumn.AllowFocus = False
        Me.col2RMS_IZLAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col2RMS_IZLAZ.Visible = True
        Me.col2RMS_IZLAZ.VisibleIndex = 3
        '
        'col2DOSTUPNO
        '
        Me.col2DOSTUPNO.DisplayFormat.FormatString = "n2"
        Me.col2DOSTUPNO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col2DOSTUPNO.FieldName = "DOSTUPNO"
        Me.col2DOSTUPNO.Name = "col2DOSTUPNO"
        Me.col2DOSTUPNO.OptionsColumn.AllowEdit = False
        Me.col2DOSTUPNO.OptionsColumn.AllowFocus = False
        Me.col2DOSTUPNO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col2DOSTUPNO.Visible = True
        Me.col2DOSTUPNO.VisibleIndex = 4
        '
        'col2POSTOTAK
        '
        Me.col2POSTOTAK.DisplayFormat.FormatString = "n2"
        Me.col2POSTOTAK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col2POSTOTAK.FieldName = "POSTOTAK"
        Me.col2POSTOTAK.Name = "col2POSTOTAK"
        Me.col2POSTOTAK.OptionsColumn.AllowEdit = False
        Me.col2POSTOTAK.OptionsColumn.AllowFocus = False
        Me.col2POSTOTAK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col2POSTOTAK.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "POSTOTAK", "AVG={0:n2}", CType(0D, Decimal))})
        Me.col2POSTOTAK.Visible = True
        Me.col2POSTOTAK.VisibleIndex = 5
        '
        'ResponseForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 446)
        Me.Controls.Add(Me.btnPrihvati)
        Me.Controls.Add(Me.GCDostupnost)
        Me.Controls.Add(Me.GCSta)
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnIzlaz)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(710, 478)
        Me.Name = "ResponseForm"
        Me.ShowInTaskbar = False
        Me.Text = "ResponseForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCDostupnost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDostupnost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnPrihvati As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_FC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_NC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MARZA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZNV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_DODATNIOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ROK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCDostupnost As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDostupnost As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col2RMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2RMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2RMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2RMZ_DATDOKPRATECI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2RMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2ART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2RMS_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2DOSTUPNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2POSTOTAK As DevExpress.XtraGrid.Columns.GridColumn
End Class
