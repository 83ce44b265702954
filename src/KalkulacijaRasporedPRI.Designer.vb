<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KalkulacijaRasporedPRI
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KalkulacijaRasporedPRI))
        Me.GCArtikalInfo = New DevExpress.XtraGrid.GridControl()
        Me.gvArtikalInfo = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKLADISTENAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRASPOLOZIVO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRENOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_FC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ZAVISNI_NIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_GARANCIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POS_UDIOZAVODA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_FV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_UNESENIBARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ROK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POS_DOKTOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblPreostalo = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPreostalo = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GCArtikalInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvArtikalInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCArtikalInfo
        '
        Me.GCArtikalInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCArtikalInfo.Location = New System.Drawing.Point(603, 12)
        Me.GCArtikalInfo.MainView = Me.gvArtikalInfo
        Me.GCArtikalInfo.Name = "GCArtikalInfo"
        Me.GCArtikalInfo.Size = New System.Drawing.Size(535, 439)
        Me.GCArtikalInfo.TabIndex = 9
        Me.GCArtikalInfo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvArtikalInfo})
        '
        'gvArtikalInfo
        '
        Me.gvArtikalInfo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKLADISTE, Me.colSKLADISTENAZIV2, Me.colART_SIFRA, Me.colRASPOLOZIVO, Me.colSTANJE, Me.colPRENOS})
        Me.gvArtikalInfo.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gvArtikalInfo.GridControl = Me.GCArtikalInfo
        Me.gvArtikalInfo.Name = "gvArtikalInfo"
        Me.gvArtikalInfo.OptionsBehavior.FocusLeaveOnTab = True
        Me.gvArtikalInfo.OptionsCustomization.AllowGroup = False
        Me.gvArtikalInfo.OptionsFilter.AllowFilterEditor = False
        Me.gvArtikalInfo.OptionsLayout.StoreAppearance = True
        Me.gvArtikalInfo.OptionsNavigation.UseTabKey = False
        Me.gvArtikalInfo.OptionsView.ShowFooter = True
        Me.gvArtikalInfo.OptionsView.ShowGroupPanel = False
        Me.gvArtikalInfo.OptionsView.ShowIndicator = False
        '
        'colSKLADISTE
        '
        Me.colSKLADISTE.FieldName = "SKLADISTE"
        Me.colSKLADISTE.Name = "colSKLADISTE"
        Me.colSKLADISTE.OptionsColumn.AllowEdit = False
        Me.colSKLADISTE.OptionsColumn.AllowFocus = False
        Me.colSKLADISTE.OptionsColumn.FixedWidth = True
        Me.colSKLADISTE.OptionsColumn.ShowInCustomizationForm = False
        '
        'colSKLADISTENAZIV2
        '
        Me.colSKLADISTENAZIV2.FieldName = "SKLADISTENAZIV"
        Me.colSKLADISTENAZIV2.Name = "colSKLADISTENAZIV2"
        Me.colSKLADISTENAZIV2.OptionsColumn.AllowEdit = False
        Me.colSKLADISTENAZIV2.OptionsColumn.AllowFocus = False
        Me.colSKLADISTENAZIV2.Visible = True
        Me.colSKLADISTENAZIV2.VisibleIndex = 0
        Me.colSKLADISTENAZIV2.Width = 90
        '
        'colART_SIFRA
        '
        Me.colART_SIFRA.FieldName = "ART_SIFRA"
        Me.colART_SIFRA.Name = "colART_SIFRA"
        Me.colART_SIFRA.OptionsColumn.AllowEdit = False
        Me.colART_SIFRA.OptionsColumn.AllowFocus = False
        Me.colART_SIFRA.Visible = True
        Me.colART_SIFRA.VisibleIndex = 1
        Me.colART_SIFRA.Width = 87
        '
        'colRASPOLOZIVO
        '
        Me.colRASPOLOZIVO.AppearanceHeader.Options.UseTextOptions = True
        Me.colRASPOLOZIVO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRASPOLOZIVO.DisplayFormat.FormatString = "n2"
        Me.colRASPOLOZIVO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRASPOLOZIVO.FieldName = "RASPOLOZIVO"
        Me.colRASPOLOZIVO.Name = "colRASPOLOZIVO"
        Me.colRASPOLOZIVO.OptionsColumn.AllowEdit = False
        Me.colRASPOLOZIVO.OptionsColumn.AllowFocus = False
        Me.colRASPOLOZIVO.OptionsFilter.AllowAutoFilter = False
        Me.colRASPOLOZIVO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RASPOLOZIVO", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colRASPOLOZIVO.Visible = True
        Me.colRASPOLOZIVO.VisibleIndex = 2
        Me.colRASPOLOZIVO.Width = 70
        '
        'colSTANJE
        '
        Me.colSTANJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSTANJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSTANJE.DisplayFormat.FormatString = "n2"
        Me.colSTANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTANJE.FieldName = "STANJE"
        Me.colSTANJE.Name = "colSTANJE"
        Me.colSTANJE.OptionsColumn.AllowEdit = False
        Me.colSTANJE.OptionsColumn.AllowFocus = False
        Me.colSTANJE.OptionsFilter.AllowAutoFilter = False
        Me.colSTANJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "STANJE", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colSTANJE.Visible = True
        Me.colSTANJE.VisibleIndex = 3
        Me.colSTANJE.Width = 70
        '
        'colPRENOS
        '
        Me.colPRENOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPRENOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPRENOS.DisplayFormat.FormatString = "n2"
        Me.colPRENOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPRENOS.FieldName = "PRENOS"
        Me.colPRENOS.Name = "colPRENOS"
        Me.colPRENOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PRENOS", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colPRENOS.Visible = True
        Me.colPRENOS.VisibleIndex = 4
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 457)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 15
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(922, 457)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(216, 32)
        Me.btnSnimi.TabIndex = 16
        Me.btnSnimi.Text = "btnSnimi"
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(12, 12)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(585, 439)
        Me.GCSta.TabIndex = 17
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colRMS_STATUS, Me.colRMS_ULAZ, Me.colRMS_FC, Me.colRMS_ZAVISNI_NIV, Me.colRMS_NC, Me.colRMS_MARZA, Me.colRMS_VPC, Me.colRMS_MPC, Me.colRMS_POPUSTPOS, Me.colRMS_POPUSTV, Me.colRMS_TARIFA, Me.colRMS_POREZ, Me.colRMS_ULAZNV, Me.colART_ZAMJENSKI, Me.colRMS_GARANCIJA, Me.colRMS_POS_UDIOZAVODA, Me.colRMS_FV, Me.colRMS_UNESENIBARKOD, Me.colRMS_ROK, Me.colRMS_POS_DOKTOR})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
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
        '
        'colRMS_ID
        '
        Me.colRMS_ID.Caption = "STAID"
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.Caption = "SIFRA"
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 76
        '
        'colART_KATBR
        '
        Me.colART_KATBR.Caption = "KATBR"
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colART_KATBR.Visible = True
        Me.colART_KATBR.VisibleIndex = 1
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "NAZIV"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 2
        Me.colART_NAZIV.Width = 76
        '
        'colART_JM
        '
        Me.colART_JM.Caption = "JM"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colART_JM.Width = 50
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.Caption = "GRUPA"
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_GRUPA.Width = 45
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMS_STATUS
        '
        Me.colRMS_STATUS.FieldName = "RMS_STATUS"
        Me.colRMS_STATUS.Name = "colRMS_STATUS"
        Me.colRMS_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMS_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMS_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_ULAZ
        '
        Me.colRMS_ULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZ.Caption = "KOLICINA"
        Me.colRMS_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZ.FieldName = "RMS_ULAZ"
        Me.colRMS_ULAZ.Name = "colRMS_ULAZ"
        Me.colRMS_ULAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMS_ULAZ.Visible = True
        Me.colRMS_ULAZ.VisibleIndex = 3
        '
        'colRMS_FC
        '
        Me.colRMS_FC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_FC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_FC.DisplayFormat.FormatString = "n2"
        Me.colRMS_FC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_FC.FieldName = "RMS_FC"
        Me.colRMS_FC.Name = "colRMS_FC"
        Me.colRMS_FC.OptionsColumn.AllowEdit = False
        Me.colRMS_FC.OptionsColumn.AllowFocus = False
        Me.colRMS_FC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_ZAVISNI_NIV
        '
        Me.colRMS_ZAVISNI_NIV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ZAVISNI_NIV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ZAVISNI_NIV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ZAVISNI_NIV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ZAVISNI_NIV.FieldName = "RMS_ZAVISNI_NIV"
        Me.colRMS_ZAVISNI_NIV.Name = "colRMS_ZAVISNI_NIV"
        Me.colRMS_ZAVISNI_NIV.OptionsColumn.AllowEdit = False
        Me.colRMS_ZAVISNI_NIV.OptionsColumn.AllowFocus = False
        Me.colRMS_ZAVISNI_NIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_NC
        '
        Me.colRMS_NC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_NC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_NC.Caption = "NC"
        Me.colRMS_NC.DisplayFormat.FormatString = "n2"
        Me.colRMS_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_NC.FieldName = "RMS_NC"
        Me.colRMS_NC.Name = "colRMS_NC"
        Me.colRMS_NC.OptionsColumn.AllowEdit = False
        Me.colRMS_NC.OptionsColumn.AllowFocus = False
        Me.colRMS_NC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMS_NC.Visible = True
        Me.colRMS_NC.VisibleIndex = 4
        Me.colRMS_NC.Width = 44
        '
        'colRMS_MARZA
        '
        Me.colRMS_MARZA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MARZA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MARZA.Caption = "MARZA"
        Me.colRMS_MARZA.DisplayFormat.FormatString = "n2"
        Me.colRMS_MARZA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MARZA.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA.Name = "colRMS_MARZA"
        Me.colRMS_MARZA.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA.OptionsColumn.AllowFocus = False
        Me.colRMS_MARZA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMS_MARZA.Width = 44
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_VPC.Caption = "CIJENABEZ"
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMS_VPC.Width = 44
        '
        'colRMS_MPC
        '
        Me.colRMS_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MPC.Caption = "CIJENASA"
        Me.colRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC.FieldName = "RMS_MPC"
        Me.colRMS_MPC.Name = "colRMS_MPC"
        Me.colRMS_MPC.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMS_MPC.Visible = True
        Me.colRMS_MPC.VisibleIndex = 5
        Me.colRMS_MPC.Width = 128
        '
        'colRMS_POPUSTPOS
        '
        Me.colRMS_POPUSTPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_POPUSTPOS.Caption = "POPUSTPOS"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.Name = "colRMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTPOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_POPUSTV
        '
        Me.colRMS_POPUSTV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POPUSTV.Caption = "PoPusT"
        Me.colRMS_POPUSTV.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTV.FieldName = "RMS_POPUSTV"
        Me.colRMS_POPUSTV.Name = "colRMS_POPUSTV"
        Me.colRMS_POPUSTV.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTV.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMS_POPUSTV.Width = 44
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_POREZ
        '
        Me.colRMS_POREZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POREZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POREZ.Caption = "POREZ"
        Me.colRMS_POREZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_POREZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMS_POREZ.Width = 44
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
        Me.colRMS_ULAZNV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRMS_ULAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_ULAZNV", "{0:n2}")})
        Me.colRMS_ULAZNV.Visible = True
        Me.colRMS_ULAZNV.VisibleIndex = 6
        Me.colRMS_ULAZNV.Width = 76
        '
        'colART_ZAMJENSKI
        '
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_GARANCIJA
        '
        Me.colRMS_GARANCIJA.FieldName = "RMS_GARANCIJA"
        Me.colRMS_GARANCIJA.Name = "colRMS_GARANCIJA"
        Me.colRMS_GARANCIJA.OptionsColumn.AllowEdit = False
        Me.colRMS_GARANCIJA.OptionsColumn.AllowFocus = False
        Me.colRMS_GARANCIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_POS_UDIOZAVODA
        '
        Me.colRMS_POS_UDIOZAVODA.FieldName = "RMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.Name = "colRMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_POS_UDIOZAVODA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_FV
        '
        Me.colRMS_FV.DisplayFormat.FormatString = "n2"
        Me.colRMS_FV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_FV.FieldName = "RMS_FV"
        Me.colRMS_FV.Name = "colRMS_FV"
        Me.colRMS_FV.OptionsColumn.AllowEdit = False
        Me.colRMS_FV.OptionsColumn.AllowFocus = False
        Me.colRMS_FV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_UNESENIBARKOD
        '
        Me.colRMS_UNESENIBARKOD.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.Name = "colRMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        Me.colRMS_UNESENIBARKOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_ROK
        '
        Me.colRMS_ROK.FieldName = "RMS_ROK"
        Me.colRMS_ROK.Name = "colRMS_ROK"
        Me.colRMS_ROK.OptionsColumn.AllowEdit = False
        Me.colRMS_ROK.OptionsColumn.AllowFocus = False
        Me.colRMS_ROK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRMS_POS_DOKTOR
        '
        Me.colRMS_POS_DOKTOR.FieldName = "RMS_POS_DOKTOR"
        Me.colRMS_POS_DOKTOR.Name = "colRMS_POS_DOKTOR"
        Me.colRMS_POS_DOKTOR.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_DOKTOR.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_DOKTOR.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_POS_DOKTOR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'lblPreostalo
        '
        Me.lblPreostalo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPreostalo.Location = New System.Drawing.Point(723, 470)
        Me.lblPreostalo.Name = "lblPreostalo"
        Me.lblPreostalo.Size = New System.Drawing.Size(55, 13)
        Me.lblPreostalo.TabIndex = 18
        Me.lblPreostalo.Text = "lblPreostalo"
        '
        'lbnPreostalo
        '
        Me.lbnPreostalo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnPreostalo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnPreostalo.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbnPreostalo.Appearance.Options.UseFont = True
        Me.lbnPreostalo.Appearance.Options.UseForeColor = True
        Me.lbnPreostalo.Location = New System.Drawing.Point(784, 470)
        Me.lbnPreostalo.Name = "lbnPreostalo"
        Me.lbnPreostalo.Size = New System.Drawing.Size(71, 13)
        Me.lbnPreostalo.TabIndex = 19
        Me.lbnPreostalo.Text = "lbnPreostalo"
        '
        'KalkulacijaRasporedPRI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1150, 501)
        Me.Controls.Add(Me.lbnPreostalo)
        Me.Controls.Add(Me.lblPreostalo)
        Me.Controls.Add(Me.GCSta)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCArtikalInfo)
        Me.IconOptions.Icon = CType(resources.GetObject("KalkulacijaRasporedPRI.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(950, 530)
        Me.Name = "KalkulacijaRasporedPRI"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KalkulacijaRasporedPRI"
        CType(Me.GCArtikalInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvArtikalInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GCArtikalInfo As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvArtikalInfo As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKLADISTENAZIV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRASPOLOZIVO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTANJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRENOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_GRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_FC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ZAVISNI_NIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_NC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MARZA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_TARIFA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POREZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZNV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_ZAMJENSKI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_GARANCIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POS_UDIOZAVODA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_FV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_UNESENIBARKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ROK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POS_DOKTOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblPreostalo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnPreostalo As DevExpress.XtraEditors.LabelControl
End Class
