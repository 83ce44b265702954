Imports LineWin
Partial Class VolonteriForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VolonteriForm))
        Me.GCZag = New DevExpress.XtraGrid.GridControl
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colVZ_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVZ_GODINA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVZ_MJESEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMJESEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GCSta = New DevExpress.XtraGrid.GridControl
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colVS_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVS_RADNIKID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRADNIK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVS_OSNOVICA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVS_NEZ_POSTO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVS_NEZ_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVS_PIO_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVS_TO_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVS_PR_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.comboOpcije = New DevExpress.XtraEditors.ImageComboBoxEdit
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton
        Me.pnlZag = New DevExpress.XtraEditors.GroupControl
        Me.lblKontoObPR = New DevExpress.XtraEditors.LabelControl
        Me.lblKontoObTO = New DevExpress.XtraEditors.LabelControl
        Me.lblKontoTrPR = New DevExpress.XtraEditors.LabelControl
        Me.lblKontoTrTO = New DevExpress.XtraEditors.LabelControl
        Me.lbnKontoObPR = New DevExpress.XtraEditors.LabelControl
        Me.lbnKontoObTO = New DevExpress.XtraEditors.LabelControl
        Me.lbnKontoTrPR = New DevExpress.XtraEditors.LabelControl
        Me.lbnKontoTrTO = New DevExpress.XtraEditors.LabelControl
        Me.txtKontoObPR = New DevExpress.XtraEditors.TextEdit
        Me.txtKontoObTO = New DevExpress.XtraEditors.TextEdit
        Me.txtKontoTrPR = New DevExpress.XtraEditors.TextEdit
        Me.txtKontoTrTO = New DevExpress.XtraEditors.TextEdit
        Me.lblPRIznos = New DevExpress.XtraEditors.LabelControl
        Me.lblTOIznos = New DevExpress.XtraEditors.LabelControl
        Me.cePRIznos = New DevExpress.XtraEditors.CalcEdit
        Me.ceTOIznos = New DevExpress.XtraEditors.CalcEdit
        Me.lbnKontoTrNEZ = New DevExpress.XtraEditors.LabelControl
        Me.txtKontoTrNEZ = New DevExpress.XtraEditors.TextEdit
        Me.lblKontoTrNEZ = New DevExpress.XtraEditors.LabelControl
        Me.lbnKontoObNEZ = New DevExpress.XtraEditors.LabelControl
        Me.txtKontoObNEZ = New DevExpress.XtraEditors.TextEdit
        Me.lblKontoObNEZ = New DevExpress.XtraEditors.LabelControl
        Me.lbnKontoTrPIO = New DevExpress.XtraEditors.LabelControl
        Me.txtKontoTrPIO = New DevExpress.XtraEditors.TextEdit
        Me.lblKontoTrPIO = New DevExpress.XtraEditors.LabelControl
        Me.lbnKontoObPIO = New DevExpress.XtraEditors.LabelControl
        Me.txtKontoObPIO = New DevExpress.XtraEditors.TextEdit
        Me.lblKontoObPIO = New DevExpress.XtraEditors.LabelControl
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit
        Me.lblGodina = New DevExpress.XtraEditors.LabelControl
        Me.ceOSNOV = New DevExpress.XtraEditors.CalcEdit
        Me.lblOsnov = New DevExpress.XtraEditors.LabelControl
        Me.lblMjesec = New DevExpress.XtraEditors.LabelControl
        Me.cboMjesec = New DevExpress.XtraEditors.LookUpEdit
        Me.lblPIOIznos = New DevExpress.XtraEditors.LabelControl
        Me.lblNezPosto = New DevExpress.XtraEditors.LabelControl
        Me.ceNezPosto = New DevExpress.XtraEditors.CalcEdit
        Me.cePIOIznos = New DevExpress.XtraEditors.CalcEdit
        Me.pnlSta = New DevExpress.XtraEditors.GroupControl
        Me.lblPRIznos2 = New DevExpress.XtraEditors.LabelControl
        Me.cePRIznos2 = New DevExpress.XtraEditors.CalcEdit
        Me.lblTOIznos2 = New DevExpress.XtraEditors.LabelControl
        Me.ceTOIznos2 = New DevExpress.XtraEditors.CalcEdit
        Me.lblPIOIznos2 = New DevExpress.XtraEditors.LabelControl
        Me.cePIOIznos2 = New DevExpress.XtraEditors.CalcEdit
        Me.ceOsnovica2 = New DevExpress.XtraEditors.CalcEdit
        Me.lblOsnovica2 = New DevExpress.XtraEditors.LabelControl
        Me.lblNezIznos2 = New DevExpress.XtraEditors.LabelControl
        Me.lblNezStopa2 = New DevExpress.XtraEditors.LabelControl
        Me.ceNezStopa2 = New DevExpress.XtraEditors.CalcEdit
        Me.ceNezIznos2 = New DevExpress.XtraEditors.CalcEdit
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.txtKontoObPR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoObTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoTrPR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoTrTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePRIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceTOIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoTrNEZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoObNEZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoTrPIO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoObPIO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOSNOV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNezPosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePIOIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.SuspendLayout()
        CType(Me.cePRIznos2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceTOIznos2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePIOIznos2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOsnovica2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNezStopa2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNezIznos2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCZag.Location = New System.Drawing.Point(8, 8)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.Size = New System.Drawing.Size(191, 542)
        Me.GCZag.TabIndex = 18
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVZ_ID, Me.colVZ_GODINA, Me.colVZ_MJESEC, Me.colMJESEC})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.Editable = False
        Me.GVZag.OptionsBehavior.ReadOnly = True
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowGroupPanel = False
        Me.GVZag.OptionsView.ShowIndicator = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colVZ_GODINA, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colVZ_MJESEC, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMJESEC, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colVZ_ID
        '
        Me.colVZ_ID.Caption = "id"
        Me.colVZ_ID.FieldName = "VZ_ID"
        Me.colVZ_ID.Name = "colVZ_ID"
        '
        'colVZ_GODINA
        '
        Me.colVZ_GODINA.FieldName = "VZ_GODINA"
        Me.colVZ_GODINA.Name = "colVZ_GODINA"
        Me.colVZ_GODINA.OptionsColumn.AllowEdit = False
        Me.colVZ_GODINA.OptionsColumn.AllowFocus = False
        Me.colVZ_GODINA.OptionsColumn.AllowMove = False
        Me.colVZ_GODINA.OptionsColumn.AllowShowHide = False
        Me.colVZ_GODINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVZ_GODINA.Visible = True
        Me.colVZ_GODINA.VisibleIndex = 0
        Me.colVZ_GODINA.Width = 68
        '
        'colVZ_MJESEC
        '
        Me.colVZ_MJESEC.FieldName = "VZ_MJESEC"
        Me.colVZ_MJESEC.Name = "colVZ_MJESEC"
        Me.colVZ_MJESEC.OptionsColumn.AllowEdit = False
        Me.colVZ_MJESEC.OptionsColumn.AllowFocus = False
        Me.colVZ_MJESEC.OptionsColumn.AllowMove = False
        Me.colVZ_MJESEC.OptionsColumn.AllowShowHide = False
        Me.colVZ_MJESEC.OptionsColumn.ShowInCustomizationForm = False
        Me.colVZ_MJESEC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colMJESEC
        '
        Me.colMJESEC.Caption = "MJESEC"
        Me.colMJESEC.FieldName = "MJESEC"
        Me.colMJESEC.Name = "colMJESEC"
        Me.colMJESEC.OptionsColumn.AllowEdit = False
        Me.colMJESEC.OptionsColumn.AllowFocus = False
        Me.colMJESEC.OptionsColumn.AllowMove = False
        Me.colMJESEC.OptionsColumn.AllowShowHide = False
        Me.colMJESEC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMJESEC.Visible = True
        Me.colMJESEC.VisibleIndex = 1
        Me.colMJESEC.Width = 121
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(205, 8)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(458, 542)
        Me.GCSta.TabIndex = 19
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVS_ID, Me.colVS_RADNIKID, Me.colRADNIK, Me.colVS_OSNOVICA, Me.colVS_NEZ_POSTO, Me.colVS_NEZ_IZNOS, Me.colVS_PIO_IZNOS, Me.colVS_TO_IZNOS, Me.colVS_PR_IZNOS})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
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
        Me.GVSta.OptionsView.ShowIndicator = False
        '
        'colVS_ID
        '
        Me.colVS_ID.Caption = "sta id"
        Me.colVS_ID.FieldName = "VS_ID"
        Me.colVS_ID.Name = "colVS_ID"
        Me.colVS_ID.OptionsColumn.AllowEdit = False
        Me.colVS_ID.OptionsColumn.AllowFocus = False
        Me.colVS_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colVS_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colVS_RADNIKID
        '
        Me.colVS_RADNIKID.FieldName = "VS_RADNIKID"
        Me.colVS_RADNIKID.Name = "colVS_RADNIKID"
        Me.colVS_RADNIKID.OptionsColumn.AllowEdit = False
        Me.colVS_RADNIKID.OptionsColumn.AllowFocus = False
        Me.colVS_RADNIKID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRADNIK
        '
        Me.colRADNIK.FieldName = "RADNIK"
        Me.colRADNIK.Name = "colRADNIK"
        Me.colRADNIK.OptionsColumn.AllowEdit = False
        Me.colRADNIK.OptionsColumn.AllowFocus = False
        Me.colRADNIK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRADNIK.Visible = True
        Me.colRADNIK.VisibleIndex = 0
        Me.colRADNIK.Width = 142
        '
        'colVS_OSNOVICA
        '
        Me.colVS_OSNOVICA.AppearanceCell.Options.UseTextOptions = True
        Me.colVS_OSNOVICA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVS_OSNOVICA.AppearanceHeader.Options.UseTextOptions = True
        Me.colVS_OSNOVICA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVS_OSNOVICA.Caption = "osnovica"
        Me.colVS_OSNOVICA.DisplayFormat.FormatString = "n2"
        Me.colVS_OSNOVICA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVS_OSNOVICA.FieldName = "VS_OSNOVICA"
        Me.colVS_OSNOVICA.Name = "colVS_OSNOVICA"
        Me.colVS_OSNOVICA.OptionsColumn.AllowEdit = False
        Me.colVS_OSNOVICA.OptionsColumn.AllowFocus = False
        Me.colVS_OSNOVICA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVS_OSNOVICA.Visible = True
        Me.colVS_OSNOVICA.VisibleIndex = 1
        Me.colVS_OSNOVICA.Width = 78
        '
        'colVS_NEZ_POSTO
        '
        Me.colVS_NEZ_POSTO.AppearanceCell.Options.UseTextOptions = True
        Me.colVS_NEZ_POSTO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVS_NEZ_POSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colVS_NEZ_POSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVS_NEZ_POSTO.Caption = "nez posto"
        Me.colVS_NEZ_POSTO.FieldName = "VS_NEZ_POSTO"
        Me.colVS_NEZ_POSTO.Name = "colVS_NEZ_POSTO"
        Me.colVS_NEZ_POSTO.OptionsColumn.AllowEdit = False
        Me.colVS_NEZ_POSTO.OptionsColumn.AllowFocus = False
        Me.colVS_NEZ_POSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVS_NEZ_POSTO.Visible = True
        Me.colVS_NEZ_POSTO.VisibleIndex = 2
        Me.colVS_NEZ_POSTO.Width = 83
        '
        'colVS_NEZ_IZNOS
        '
        Me.colVS_NEZ_IZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.colVS_NEZ_IZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVS_NEZ_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colVS_NEZ_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVS_NEZ_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colVS_NEZ_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVS_NEZ_IZNOS.FieldName = "VS_NEZ_IZNOS"
        Me.colVS_NEZ_IZNOS.Name = "colVS_NEZ_IZNOS"
        Me.colVS_NEZ_IZNOS.OptionsColumn.AllowEdit = False
        Me.colVS_NEZ_IZNOS.OptionsColumn.AllowFocus = False
        Me.colVS_NEZ_IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVS_NEZ_IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colVS_NEZ_IZNOS.Visible = True
        Me.colVS_NEZ_IZNOS.VisibleIndex = 3
        Me.colVS_NEZ_IZNOS.Width = 66
        '
        'colVS_PIO_IZNOS
        '
        Me.colVS_PIO_IZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.colVS_PIO_IZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVS_PIO_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colVS_PIO_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVS_PIO_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colVS_PIO_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVS_PIO_IZNOS.FieldName = "VS_PIO_IZNOS"
        Me.colVS_PIO_IZNOS.Name = "colVS_PIO_IZNOS"
        Me.colVS_PIO_IZNOS.OptionsColumn.AllowEdit = False
        Me.colVS_PIO_IZNOS.OptionsColumn.AllowFocus = False
        Me.colVS_PIO_IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVS_PIO_IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colVS_PIO_IZNOS.Visible = True
        Me.colVS_PIO_IZNOS.VisibleIndex = 4
        Me.colVS_PIO_IZNOS.Width = 68
        '
        'colVS_TO_IZNOS
        '
        Me.colVS_TO_IZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.colVS_TO_IZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVS_TO_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colVS_TO_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVS_TO_IZNOS.Caption = "to iznos"
        Me.colVS_TO_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colVS_TO_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVS_TO_IZNOS.FieldName = "VS_TO_IZNOS"
        Me.colVS_TO_IZNOS.Name = "colVS_TO_IZNOS"
        Me.colVS_TO_IZNOS.OptionsColumn.AllowEdit = False
        Me.colVS_TO_IZNOS.OptionsColumn.AllowFocus = False
        Me.colVS_TO_IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVS_TO_IZNOS.Visible = True
        Me.colVS_TO_IZNOS.VisibleIndex = 5
        '
        'colVS_PR_IZNOS
        '
        Me.colVS_PR_IZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.colVS_PR_IZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVS_PR_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colVS_PR_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVS_PR_IZNOS.Caption = "pr iznos"
        Me.colVS_PR_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colVS_PR_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVS_PR_IZNOS.FieldName = "VS_PR_IZNOS"
        Me.colVS_PR_IZNOS.Name = "colVS_PR_IZNOS"
        Me.colVS_PR_IZNOS.OptionsColumn.AllowEdit = False
        Me.colVS_PR_IZNOS.OptionsColumn.AllowFocus = False
        Me.colVS_PR_IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVS_PR_IZNOS.Visible = True
        Me.colVS_PR_IZNOS.VisibleIndex = 6
        '
        'comboOpcije
        '
        Me.comboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOpcije.EnterMoveNextControl = True
        Me.comboOpcije.Location = New System.Drawing.Point(752, 70)
        Me.comboOpcije.Name = "comboOpcije"
        Me.comboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.comboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.comboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.comboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.comboOpcije.Properties.DropDownRows = 11
        Me.comboOpcije.Size = New System.Drawing.Size(20, 18)
        Me.comboOpcije.TabIndex = 24
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(691, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 23
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(677, 480)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(95, 32)
        Me.btnPrint.TabIndex = 101
        Me.btnPrint.Text = "btnPrint"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(677, 425)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(95, 32)
        Me.btnIzmjeniStavku.TabIndex = 25
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(677, 518)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(95, 32)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(677, 329)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(95, 32)
        Me.btnNovoZaglavlje.TabIndex = 27
        Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(677, 367)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(95, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 28
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.lblKontoObPR)
        Me.pnlZag.Controls.Add(Me.lblKontoObTO)
        Me.pnlZag.Controls.Add(Me.lblKontoTrPR)
        Me.pnlZag.Controls.Add(Me.lblKontoTrTO)
        Me.pnlZag.Controls.Add(Me.lbnKontoObPR)
        Me.pnlZag.Controls.Add(Me.lbnKontoObTO)
        Me.pnlZag.Controls.Add(Me.lbnKontoTrPR)
        Me.pnlZag.Controls.Add(Me.lbnKontoTrTO)
        Me.pnlZag.Controls.Add(Me.txtKontoObPR)
        Me.pnlZag.Controls.Add(Me.txtKontoObTO)
        Me.pnlZag.Controls.Add(Me.txtKontoTrPR)
        Me.pnlZag.Controls.Add(Me.txtKontoTrTO)
        Me.pnlZag.Controls.Add(Me.lblPRIznos)
        Me.pnlZag.Controls.Add(Me.lblTOIznos)
        Me.pnlZag.Controls.Add(Me.cePRIznos)
        Me.pnlZag.Controls.Add(Me.ceTOIznos)
        Me.pnlZag.Controls.Add(Me.lbnKontoTrNEZ)
        Me.pnlZag.Controls.Add(Me.txtKontoTrNEZ)
        Me.pnlZag.Controls.Add(Me.lblKontoTrNEZ)
        Me.pnlZag.Controls.Add(Me.lbnKontoObNEZ)
        Me.pnlZag.Controls.Add(Me.txtKontoObNEZ)
        Me.pnlZag.Controls.Add(Me.lblKontoObNEZ)
        Me.pnlZag.Controls.Add(Me.lbnKontoTrPIO)
        Me.pnlZag.Controls.Add(Me.txtKontoTrPIO)
        Me.pnlZag.Controls.Add(Me.lblKontoTrPIO)
        Me.pnlZag.Controls.Add(Me.lbnKontoObPIO)
        Me.pnlZag.Controls.Add(Me.txtKontoObPIO)
        Me.pnlZag.Controls.Add(Me.lblKontoObPIO)
        Me.pnlZag.Controls.Add(Me.cboGodina)
        Me.pnlZag.Controls.Add(Me.lblGodina)
        Me.pnlZag.Controls.Add(Me.ceOSNOV)
        Me.pnlZag.Controls.Add(Me.lblOsnov)
        Me.pnlZag.Controls.Add(Me.lblMjesec)
        Me.pnlZag.Controls.Add(Me.cboMjesec)
        Me.pnlZag.Controls.Add(Me.lblPIOIznos)
        Me.pnlZag.Controls.Add(Me.lblNezPosto)
        Me.pnlZag.Controls.Add(Me.ceNezPosto)
        Me.pnlZag.Controls.Add(Me.cePIOIznos)
        Me.pnlZag.Location = New System.Drawing.Point(726, 147)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(655, 542)
        Me.pnlZag.TabIndex = 31
        Me.pnlZag.Text = "pnlZag"
        Me.pnlZag.Visible = False
        '
        'lblKontoObPR
        '
        Me.lblKontoObPR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoObPR.Appearance.Options.UseFont = True
        Me.lblKontoObPR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoObPR.Location = New System.Drawing.Point(136, 456)
        Me.lblKontoObPR.Name = "lblKontoObPR"
        Me.lblKontoObPR.Size = New System.Drawing.Size(65, 13)
        Me.lblKontoObPR.TabIndex = 46
        Me.lblKontoObPR.Text = "lblKontoObPR"
        '
        'lblKontoObTO
        '
        Me.lblKontoObTO.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoObTO.Appearance.Options.UseFont = True
        Me.lblKontoObTO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoObTO.Location = New System.Drawing.Point(136, 430)
        Me.lblKontoObTO.Name = "lblKontoObTO"
        Me.lblKontoObTO.Size = New System.Drawing.Size(66, 13)
        Me.lblKontoObTO.TabIndex = 45
        Me.lblKontoObTO.Text = "lblKontoObTO"
        '
        'lblKontoTrPR
        '
        Me.lblKontoTrPR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoTrPR.Appearance.Options.UseFont = True
        Me.lblKontoTrPR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoTrPR.Location = New System.Drawing.Point(136, 404)
        Me.lblKontoTrPR.Name = "lblKontoTrPR"
        Me.lblKontoTrPR.Size = New System.Drawing.Size(61, 13)
        Me.lblKontoTrPR.TabIndex = 44
        Me.lblKontoTrPR.Text = "lblKontoTrPR"
        '
        'lblKontoTrTO
        '
        Me.lblKontoTrTO.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoTrTO.Appearance.Options.UseFont = True
        Me.lblKontoTrTO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoTrTO.Location = New System.Drawing.Point(136, 378)
        Me.lblKontoTrTO.Name = "lblKontoTrTO"
        Me.lblKontoTrTO.Size = New System.Drawing.Size(62, 13)
        Me.lblKontoTrTO.TabIndex = 43
        Me.lblKontoTrTO.Text = "lblKontoTrTO"
        '
        'lbnKontoObPR
        '
        Me.lbnKontoObPR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKontoObPR.Appearance.Options.UseFont = True
        Me.lbnKontoObPR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKontoObPR.Location = New System.Drawing.Point(419, 456)
        Me.lbnKontoObPR.Name = "lbnKontoObPR"
        Me.lbnKontoObPR.Size = New System.Drawing.Size(69, 13)
        Me.lbnKontoObPR.TabIndex = 42
        Me.lbnKontoObPR.Text = "lbnKontoObPR"
        '
        'lbnKontoObTO
        '
        Me.lbnKontoObTO.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKontoObTO.Appearance.Options.UseFont = True
        Me.lbnKontoObTO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKontoObTO.Location = New System.Drawing.Point(419, 430)
        Me.lbnKontoObTO.Name = "lbnKontoObTO"
        Me.lbnKontoObTO.Size = New System.Drawing.Size(70, 13)
        Me.lbnKontoObTO.TabIndex = 41
        Me.lbnKontoObTO.Text = "lbnKontoObTO"
        '
        'lbnKontoTrPR
        '
        Me.lbnKontoTrPR.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKontoTrPR.Appearance.Options.UseFont = True
        Me.lbnKontoTrPR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKontoTrPR.Location = New System.Drawing.Point(419, 404)
        Me.lbnKontoTrPR.Name = "lbnKontoTrPR"
        Me.lbnKontoTrPR.Size = New System.Drawing.Size(65, 13)
        Me.lbnKontoTrPR.TabIndex = 40
        Me.lbnKontoTrPR.Text = "lbnKontoTrPR"
        '
        'lbnKontoTrTO
        '
        Me.lbnKontoTrTO.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKontoTrTO.Appearance.Options.UseFont = True
        Me.lbnKontoTrTO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKontoTrTO.Location = New System.Drawing.Point(419, 378)
        Me.lbnKontoTrTO.Name = "lbnKontoTrTO"
        Me.lbnKontoTrTO.Size = New System.Drawing.Size(66, 13)
        Me.lbnKontoTrTO.TabIndex = 39
        Me.lbnKontoTrTO.Text = "lbnKontoTrTO"
        '
        'txtKontoObPR
        '
        Me.txtKontoObPR.EnterMoveNextControl = True
        Me.txtKontoObPR.Location = New System.Drawing.Point(293, 453)
        Me.txtKontoObPR.Name = "txtKontoObPR"
        Me.txtKontoObPR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoObPR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoObPR.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoObPR.Properties.MaxLength = 10
        Me.txtKontoObPR.Size = New System.Drawing.Size(120, 20)
        Me.txtKontoObPR.TabIndex = 14
        '
        'txtKontoObTO
        '
        Me.txtKontoObTO.EnterMoveNextControl = True
        Me.txtKontoObTO.Location = New System.Drawing.Point(293, 427)
        Me.txtKontoObTO.Name = "txtKontoObTO"
        Me.txtKontoObTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoObTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoObTO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoObTO.Properties.MaxLength = 10
        Me.txtKontoObTO.Size = New System.Drawing.Size(120, 20)
        Me.txtKontoObTO.TabIndex = 13
        '
        'txtKontoTrPR
        '
        Me.txtKontoTrPR.EnterMoveNextControl = True
        Me.txtKontoTrPR.Location = New System.Drawing.Point(293, 401)
        Me.txtKontoTrPR.Name = "txtKontoTrPR"
        Me.txtKontoTrPR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoTrPR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoTrPR.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoTrPR.Properties.MaxLength = 10
        Me.txtKontoTrPR.Size = New System.Drawing.Size(120, 20)
        Me.txtKontoTrPR.TabIndex = 12
        '
        'txtKontoTrTO
        '
        Me.txtKontoTrTO.EnterMoveNextControl = True
        Me.txtKontoTrTO.Location = New System.Drawing.Point(293, 375)
        Me.txtKontoTrTO.Name = "txtKontoTrTO"
        Me.txtKontoTrTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoTrTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoTrTO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoTrTO.Properties.MaxLength = 10
        Me.txtKontoTrTO.Size = New System.Drawing.Size(120, 20)
        Me.txtKontoTrTO.TabIndex = 11
        '
        'lblPRIznos
        '
        Me.lblPRIznos.Location = New System.Drawing.Point(136, 243)
        Me.lblPRIznos.Name = "lblPRIznos"
        Me.lblPRIznos.Size = New System.Drawing.Size(49, 13)
        Me.lblPRIznos.TabIndex = 34
        Me.lblPRIznos.Text = "lblPRIznos"
        '
        'lblTOIznos
        '
        Me.lblTOIznos.Location = New System.Drawing.Point(136, 217)
        Me.lblTOIznos.Name = "lblTOIznos"
        Me.lblTOIznos.Size = New System.Drawing.Size(50, 13)
        Me.lblTOIznos.TabIndex = 33
        Me.lblTOIznos.Text = "lblTOIznos"
        '
        'cePRIznos
        '
        Me.cePRIznos.EnterMoveNextControl = True
        Me.cePRIznos.Location = New System.Drawing.Point(293, 240)
        Me.cePRIznos.Name = "cePRIznos"
        Me.cePRIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePRIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePRIznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePRIznos.Properties.DisplayFormat.FormatString = "n2"
        Me.cePRIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePRIznos.Properties.EditFormat.FormatString = "n2"
        Me.cePRIznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePRIznos.Properties.Mask.EditMask = "n2"
        Me.cePRIznos.Properties.Precision = 2
        Me.cePRIznos.Size = New System.Drawing.Size(120, 20)
        Me.cePRIznos.TabIndex = 6
        '
        'ceTOIznos
        '
        Me.ceTOIznos.EnterMoveNextControl = True
        Me.ceTOIznos.Location = New System.Drawing.Point(293, 214)
        Me.ceTOIznos.Name = "ceTOIznos"
        Me.ceTOIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceTOIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceTOIznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceTOIznos.Properties.DisplayFormat.FormatString = "n2"
        Me.ceTOIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceTOIznos.Properties.EditFormat.FormatString = "n2"
        Me.ceTOIznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceTOIznos.Properties.Mask.EditMask = "n2"
        Me.ceTOIznos.Properties.Precision = 2
        Me.ceTOIznos.Size = New System.Drawing.Size(120, 20)
        Me.ceTOIznos.TabIndex = 5
        '
        'lbnKontoTrNEZ
        '
        Me.lbnKontoTrNEZ.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKontoTrNEZ.Appearance.Options.UseFont = True
        Me.lbnKontoTrNEZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKontoTrNEZ.Location = New System.Drawing.Point(419, 351)
        Me.lbnKontoTrNEZ.Name = "lbnKontoTrNEZ"
        Me.lbnKontoTrNEZ.Size = New System.Drawing.Size(71, 13)
        Me.lbnKontoTrNEZ.TabIndex = 30
        Me.lbnKontoTrNEZ.Text = "lbnKontoTrNEZ"
        '
        'txtKontoTrNEZ
        '
        Me.txtKontoTrNEZ.EnterMoveNextControl = True
        Me.txtKontoTrNEZ.Location = New System.Drawing.Point(293, 349)
        Me.txtKontoTrNEZ.Name = "txtKontoTrNEZ"
        Me.txtKontoTrNEZ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoTrNEZ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoTrNEZ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoTrNEZ.Properties.MaxLength = 10
        Me.txtKontoTrNEZ.Size = New System.Drawing.Size(120, 20)
        Me.txtKontoTrNEZ.TabIndex = 10
        '
        'lblKontoTrNEZ
        '
        Me.lblKontoTrNEZ.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoTrNEZ.Appearance.Options.UseFont = True
        Me.lblKontoTrNEZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoTrNEZ.Location = New System.Drawing.Point(136, 351)
        Me.lblKontoTrNEZ.Name = "lblKontoTrNEZ"
        Me.lblKontoTrNEZ.Size = New System.Drawing.Size(67, 13)
        Me.lblKontoTrNEZ.TabIndex = 28
        Me.lblKontoTrNEZ.Text = "lblKontoTrNEZ"
        '
        'lbnKontoObNEZ
        '
        Me.lbnKontoObNEZ.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKontoObNEZ.Appearance.Options.UseFont = True
        Me.lbnKontoObNEZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKontoObNEZ.Location = New System.Drawing.Point(419, 325)
        Me.lbnKontoObNEZ.Name = "lbnKontoObNEZ"
        Me.lbnKontoObNEZ.Size = New System.Drawing.Size(75, 13)
        Me.lbnKontoObNEZ.TabIndex = 27
        Me.lbnKontoObNEZ.Text = "lbnKontoObNEZ"
        '
        'txtKontoObNEZ
        '
        Me.txtKontoObNEZ.EnterMoveNextControl = True
        Me.txtKontoObNEZ.Location = New System.Drawing.Point(293, 323)
        Me.txtKontoObNEZ.Name = "txtKontoObNEZ"
        Me.txtKontoObNEZ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoObNEZ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoObNEZ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoObNEZ.Properties.MaxLength = 10
        Me.txtKontoObNEZ.Size = New System.Drawing.Size(120, 20)
        Me.txtKontoObNEZ.TabIndex = 9
        '
        'lblKontoObNEZ
        '
        Me.lblKontoObNEZ.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoObNEZ.Appearance.Options.UseFont = True
        Me.lblKontoObNEZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoObNEZ.Location = New System.Drawing.Point(136, 325)
        Me.lblKontoObNEZ.Name = "lblKontoObNEZ"
        Me.lblKontoObNEZ.Size = New System.Drawing.Size(71, 13)
        Me.lblKontoObNEZ.TabIndex = 25
        Me.lblKontoObNEZ.Text = "lblKontoObNEZ"
        '
        'lbnKontoTrPIO
        '
        Me.lbnKontoTrPIO.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKontoTrPIO.Appearance.Options.UseFont = True
        Me.lbnKontoTrPIO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKontoTrPIO.Location = New System.Drawing.Point(419, 299)
        Me.lbnKontoTrPIO.Name = "lbnKontoTrPIO"
        Me.lbnKontoTrPIO.Size = New System.Drawing.Size(70, 13)
        Me.lbnKontoTrPIO.TabIndex = 24
        Me.lbnKontoTrPIO.Text = "lbnKontoTrPIO"
        '
        'txtKontoTrPIO
        '
        Me.txtKontoTrPIO.EnterMoveNextControl = True
        Me.txtKontoTrPIO.Location = New System.Drawing.Point(293, 297)
        Me.txtKontoTrPIO.Name = "txtKontoTrPIO"
        Me.txtKontoTrPIO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoTrPIO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoTrPIO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoTrPIO.Properties.MaxLength = 10
        Me.txtKontoTrPIO.Size = New System.Drawing.Size(120, 20)
        Me.txtKontoTrPIO.TabIndex = 8
        '
        'lblKontoTrPIO
        '
        Me.lblKontoTrPIO.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoTrPIO.Appearance.Options.UseFont = True
        Me.lblKontoTrPIO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoTrPIO.Location = New System.Drawing.Point(136, 299)
        Me.lblKontoTrPIO.Name = "lblKontoTrPIO"
        Me.lblKontoTrPIO.Size = New System.Drawing.Size(66, 13)
        Me.lblKontoTrPIO.TabIndex = 22
        Me.lblKontoTrPIO.Text = "lblKontoTrPIO"
        '
        'lbnKontoObPIO
        '
        Me.lbnKontoObPIO.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKontoObPIO.Appearance.Options.UseFont = True
        Me.lbnKontoObPIO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKontoObPIO.Location = New System.Drawing.Point(419, 273)
        Me.lbnKontoObPIO.Name = "lbnKontoObPIO"
        Me.lbnKontoObPIO.Size = New System.Drawing.Size(74, 13)
        Me.lbnKontoObPIO.TabIndex = 21
        Me.lbnKontoObPIO.Text = "lbnKontoObPIO"
        '
        'txtKontoObPIO
        '
        Me.txtKontoObPIO.EnterMoveNextControl = True
        Me.txtKontoObPIO.Location = New System.Drawing.Point(293, 271)
        Me.txtKontoObPIO.Name = "txtKontoObPIO"
        Me.txtKontoObPIO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoObPIO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoObPIO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoObPIO.Properties.MaxLength = 10
        Me.txtKontoObPIO.Size = New System.Drawing.Size(120, 20)
        Me.txtKontoObPIO.TabIndex = 7
        '
        'lblKontoObPIO
        '
        Me.lblKontoObPIO.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoObPIO.Appearance.Options.UseFont = True
        Me.lblKontoObPIO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoObPIO.Location = New System.Drawing.Point(136, 273)
        Me.lblKontoObPIO.Name = "lblKontoObPIO"
        Me.lblKontoObPIO.Size = New System.Drawing.Size(70, 13)
        Me.lblKontoObPIO.TabIndex = 19
        Me.lblKontoObPIO.Text = "lblKontoObPIO"
        '
        'cboGodina
        '
        Me.cboGodina.EditValue = ""
        Me.cboGodina.EnterMoveNextControl = True
        Me.cboGodina.Location = New System.Drawing.Point(293, 84)
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboGodina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 12
        Me.cboGodina.Properties.MaxLength = 4
        Me.cboGodina.Properties.NullText = ""
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(120, 20)
        Me.cboGodina.TabIndex = 0
        '
        'lblGodina
        '
        Me.lblGodina.Location = New System.Drawing.Point(136, 87)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(43, 13)
        Me.lblGodina.TabIndex = 11
        Me.lblGodina.Text = "lblGodina"
        '
        'ceOSNOV
        '
        Me.ceOSNOV.EnterMoveNextControl = True
        Me.ceOSNOV.Location = New System.Drawing.Point(293, 136)
        Me.ceOSNOV.Name = "ceOSNOV"
        Me.ceOSNOV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOSNOV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOSNOV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceOSNOV.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOSNOV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOSNOV.Properties.EditFormat.FormatString = "n2"
        Me.ceOSNOV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOSNOV.Properties.Mask.EditMask = "n2"
        Me.ceOSNOV.Properties.Precision = 2
        Me.ceOSNOV.Size = New System.Drawing.Size(120, 20)
        Me.ceOSNOV.TabIndex = 2
        '
        'lblOsnov
        '
        Me.lblOsnov.Location = New System.Drawing.Point(136, 139)
        Me.lblOsnov.Name = "lblOsnov"
        Me.lblOsnov.Size = New System.Drawing.Size(41, 13)
        Me.lblOsnov.TabIndex = 17
        Me.lblOsnov.Text = "lblOsnov"
        '
        'lblMjesec
        '
        Me.lblMjesec.Location = New System.Drawing.Point(136, 113)
        Me.lblMjesec.Name = "lblMjesec"
        Me.lblMjesec.Size = New System.Drawing.Size(43, 13)
        Me.lblMjesec.TabIndex = 13
        Me.lblMjesec.Text = "lblMjesec"
        '
        'cboMjesec
        '
        Me.cboMjesec.EditValue = ""
        Me.cboMjesec.EnterMoveNextControl = True
        Me.cboMjesec.Location = New System.Drawing.Point(293, 110)
        Me.cboMjesec.Name = "cboMjesec"
        Me.cboMjesec.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboMjesec.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboMjesec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMjesec.Properties.DropDownRows = 12
        Me.cboMjesec.Properties.MaxLength = 4
        Me.cboMjesec.Properties.NullText = ""
        Me.cboMjesec.Properties.ShowFooter = False
        Me.cboMjesec.Properties.ShowHeader = False
        Me.cboMjesec.Size = New System.Drawing.Size(120, 20)
        Me.cboMjesec.TabIndex = 1
        '
        'lblPIOIznos
        '
        Me.lblPIOIznos.Location = New System.Drawing.Point(136, 191)
        Me.lblPIOIznos.Name = "lblPIOIznos"
        Me.lblPIOIznos.Size = New System.Drawing.Size(54, 13)
        Me.lblPIOIznos.TabIndex = 15
        Me.lblPIOIznos.Text = "lblPIOIznos"
        '
        'lblNezPosto
        '
        Me.lblNezPosto.Location = New System.Drawing.Point(136, 165)
        Me.lblNezPosto.Name = "lblNezPosto"
        Me.lblNezPosto.Size = New System.Drawing.Size(55, 13)
        Me.lblNezPosto.TabIndex = 18
        Me.lblNezPosto.Text = "lblNezPosto"
        '
        'ceNezPosto
        '
        Me.ceNezPosto.EnterMoveNextControl = True
        Me.ceNezPosto.Location = New System.Drawing.Point(293, 162)
        Me.ceNezPosto.Name = "ceNezPosto"
        Me.ceNezPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNezPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNezPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNezPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNezPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNezPosto.Properties.EditFormat.FormatString = "n2"
        Me.ceNezPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNezPosto.Properties.Mask.EditMask = "n2"
        Me.ceNezPosto.Properties.Precision = 2
        Me.ceNezPosto.Size = New System.Drawing.Size(120, 20)
        Me.ceNezPosto.TabIndex = 3
        '
        'cePIOIznos
        '
        Me.cePIOIznos.EnterMoveNextControl = True
        Me.cePIOIznos.Location = New System.Drawing.Point(293, 188)
        Me.cePIOIznos.Name = "cePIOIznos"
        Me.cePIOIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePIOIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePIOIznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePIOIznos.Properties.DisplayFormat.FormatString = "n2"
        Me.cePIOIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePIOIznos.Properties.EditFormat.FormatString = "n2"
        Me.cePIOIznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePIOIznos.Properties.Mask.EditMask = "n2"
        Me.cePIOIznos.Properties.Precision = 2
        Me.cePIOIznos.Size = New System.Drawing.Size(120, 20)
        Me.cePIOIznos.TabIndex = 4
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Controls.Add(Me.lblPRIznos2)
        Me.pnlSta.Controls.Add(Me.cePRIznos2)
        Me.pnlSta.Controls.Add(Me.lblTOIznos2)
        Me.pnlSta.Controls.Add(Me.ceTOIznos2)
        Me.pnlSta.Controls.Add(Me.lblPIOIznos2)
        Me.pnlSta.Controls.Add(Me.cePIOIznos2)
        Me.pnlSta.Controls.Add(Me.ceOsnovica2)
        Me.pnlSta.Controls.Add(Me.lblOsnovica2)
        Me.pnlSta.Controls.Add(Me.lblNezIznos2)
        Me.pnlSta.Controls.Add(Me.lblNezStopa2)
        Me.pnlSta.Controls.Add(Me.ceNezStopa2)
        Me.pnlSta.Controls.Add(Me.ceNezIznos2)
        Me.pnlSta.Location = New System.Drawing.Point(765, 96)
        Me.pnlSta.Name = "pnlSta"
        Me.pnlSta.Size = New System.Drawing.Size(655, 542)
        Me.pnlSta.TabIndex = 0
        Me.pnlSta.Text = "pnlSta"
        Me.pnlSta.Visible = False
        '
        'lblPRIznos2
        '
        Me.lblPRIznos2.Location = New System.Drawing.Point(151, 225)
        Me.lblPRIznos2.Name = "lblPRIznos2"
        Me.lblPRIznos2.Size = New System.Drawing.Size(55, 13)
        Me.lblPRIznos2.TabIndex = 30
        Me.lblPRIznos2.Text = "lblPRIznos2"
        '
        'cePRIznos2
        '
        Me.cePRIznos2.EnterMoveNextControl = True
        Me.cePRIznos2.Location = New System.Drawing.Point(308, 222)
        Me.cePRIznos2.Name = "cePRIznos2"
        Me.cePRIznos2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePRIznos2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePRIznos2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePRIznos2.Properties.DisplayFormat.FormatString = "n2"
        Me.cePRIznos2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePRIznos2.Properties.EditFormat.FormatString = "n2"
        Me.cePRIznos2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePRIznos2.Properties.Mask.EditMask = "n2"
        Me.cePRIznos2.Properties.Precision = 2
        Me.cePRIznos2.Size = New System.Drawing.Size(120, 20)
        Me.cePRIznos2.TabIndex = 6
        '
        'lblTOIznos2
        '
        Me.lblTOIznos2.Location = New System.Drawing.Point(151, 199)
        Me.lblTOIznos2.Name = "lblTOIznos2"
        Me.lblTOIznos2.Size = New System.Drawing.Size(56, 13)
        Me.lblTOIznos2.TabIndex = 28
        Me.lblTOIznos2.Text = "lblTOIznos2"
        '
        'ceTOIznos2
        '
        Me.ceTOIznos2.EnterMoveNextControl = True
        Me.ceTOIznos2.Location = New System.Drawing.Point(308, 196)
        Me.ceTOIznos2.Name = "ceTOIznos2"
        Me.ceTOIznos2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceTOIznos2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceTOIznos2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceTOIznos2.Properties.DisplayFormat.FormatString = "n2"
        Me.ceTOIznos2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceTOIznos2.Properties.EditFormat.FormatString = "n2"
        Me.ceTOIznos2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceTOIznos2.Properties.Mask.EditMask = "n2"
        Me.ceTOIznos2.Properties.Precision = 2
        Me.ceTOIznos2.Size = New System.Drawing.Size(120, 20)
        Me.ceTOIznos2.TabIndex = 5
        '
        'lblPIOIznos2
        '
        Me.lblPIOIznos2.Location = New System.Drawing.Point(151, 173)
        Me.lblPIOIznos2.Name = "lblPIOIznos2"
        Me.lblPIOIznos2.Size = New System.Drawing.Size(60, 13)
        Me.lblPIOIznos2.TabIndex = 26
        Me.lblPIOIznos2.Text = "lblPIOIznos2"
        '
        'cePIOIznos2
        '
        Me.cePIOIznos2.EnterMoveNextControl = True
        Me.cePIOIznos2.Location = New System.Drawing.Point(308, 170)
        Me.cePIOIznos2.Name = "cePIOIznos2"
        Me.cePIOIznos2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePIOIznos2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePIOIznos2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePIOIznos2.Properties.DisplayFormat.FormatString = "n2"
        Me.cePIOIznos2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePIOIznos2.Properties.EditFormat.FormatString = "n2"
        Me.cePIOIznos2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePIOIznos2.Properties.Mask.EditMask = "n2"
        Me.cePIOIznos2.Properties.Precision = 2
        Me.cePIOIznos2.Size = New System.Drawing.Size(120, 20)
        Me.cePIOIznos2.TabIndex = 4
        '
        'ceOsnovica2
        '
        Me.ceOsnovica2.EnterMoveNextControl = True
        Me.ceOsnovica2.Location = New System.Drawing.Point(308, 92)
        Me.ceOsnovica2.Name = "ceOsnovica2"
        Me.ceOsnovica2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOsnovica2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOsnovica2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceOsnovica2.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOsnovica2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovica2.Properties.EditFormat.FormatString = "n2"
        Me.ceOsnovica2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovica2.Properties.Mask.EditMask = "n2"
        Me.ceOsnovica2.Properties.Precision = 2
        Me.ceOsnovica2.Size = New System.Drawing.Size(120, 20)
        Me.ceOsnovica2.TabIndex = 1
        '
        'lblOsnovica2
        '
        Me.lblOsnovica2.Location = New System.Drawing.Point(151, 95)
        Me.lblOsnovica2.Name = "lblOsnovica2"
        Me.lblOsnovica2.Size = New System.Drawing.Size(60, 13)
        Me.lblOsnovica2.TabIndex = 23
        Me.lblOsnovica2.Text = "lblOsnovica2"
        '
        'lblNezIznos2
        '
        Me.lblNezIznos2.Location = New System.Drawing.Point(151, 147)
        Me.lblNezIznos2.Name = "lblNezIznos2"
        Me.lblNezIznos2.Size = New System.Drawing.Size(60, 13)
        Me.lblNezIznos2.TabIndex = 22
        Me.lblNezIznos2.Text = "lblNezIznos2"
        '
        'lblNezStopa2
        '
        Me.lblNezStopa2.Location = New System.Drawing.Point(151, 121)
        Me.lblNezStopa2.Name = "lblNezStopa2"
        Me.lblNezStopa2.Size = New System.Drawing.Size(62, 13)
        Me.lblNezStopa2.TabIndex = 24
        Me.lblNezStopa2.Text = "lblNezStopa2"
        '
        'ceNezStopa2
        '
        Me.ceNezStopa2.EnterMoveNextControl = True
        Me.ceNezStopa2.Location = New System.Drawing.Point(308, 118)
        Me.ceNezStopa2.Name = "ceNezStopa2"
        Me.ceNezStopa2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNezStopa2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNezStopa2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNezStopa2.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNezStopa2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNezStopa2.Properties.EditFormat.FormatString = "n2"
        Me.ceNezStopa2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNezStopa2.Properties.Mask.EditMask = "n2"
        Me.ceNezStopa2.Properties.Precision = 2
        Me.ceNezStopa2.Size = New System.Drawing.Size(120, 20)
        Me.ceNezStopa2.TabIndex = 2
        '
        'ceNezIznos2
        '
        Me.ceNezIznos2.EnterMoveNextControl = True
        Me.ceNezIznos2.Location = New System.Drawing.Point(308, 144)
        Me.ceNezIznos2.Name = "ceNezIznos2"
        Me.ceNezIznos2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNezIznos2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNezIznos2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNezIznos2.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNezIznos2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNezIznos2.Properties.EditFormat.FormatString = "n2"
        Me.ceNezIznos2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNezIznos2.Properties.Mask.EditMask = "n2"
        Me.ceNezIznos2.Properties.Precision = 2
        Me.ceNezIznos2.Size = New System.Drawing.Size(120, 20)
        Me.ceNezIznos2.TabIndex = 3
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software Ltd"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCSta
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'VolonteriForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnIzmjeniStavku)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnNovoZaglavlje)
        Me.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.Controls.Add(Me.comboOpcije)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.GCSta)
        Me.Controls.Add(Me.GCZag)
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(786, 594)
        Me.Name = "VolonteriForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VolonteriForm"
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.txtKontoObPR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoObTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoTrPR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoTrTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePRIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceTOIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoTrNEZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoObNEZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoTrPIO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoObPIO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOSNOV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNezPosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePIOIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        Me.pnlSta.PerformLayout()
        CType(Me.cePRIznos2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceTOIznos2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePIOIznos2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOsnovica2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNezStopa2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNezIznos2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
