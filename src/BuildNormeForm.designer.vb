Partial Class BuildNormeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.GCVrste = New DevExpress.XtraGrid.GridControl()
		Me.GVVrste = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.col_VrstaRadaID = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_Naziv = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GCNorme = New DevExpress.XtraGrid.GridControl()
		Me.GVNorme = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.col_NormaID = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_Opis = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_JM = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
		Me.GCRad = New DevExpress.XtraGrid.GridControl()
		Me.GVRad = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.col_RBr = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_OpisRad = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_NS2 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_NS3 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_NS4 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_NS5 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_NS6 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_NS7 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_NS8 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_NST = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GCMaterijal = New DevExpress.XtraGrid.GridControl()
		Me.GVMaterijal = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.col_MaterijalID = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_NazivMat = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_JMMat = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_Normativ = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.btnNewNorma = New DevExpress.XtraEditors.SimpleButton()
		Me.btnModifyNorma = New DevExpress.XtraEditors.SimpleButton()
		Me.btnModifyRad = New DevExpress.XtraEditors.SimpleButton()
		Me.btnNewRad = New DevExpress.XtraEditors.SimpleButton()
		Me.btnModifyMat = New DevExpress.XtraEditors.SimpleButton()
		Me.btnNewMaterijal = New DevExpress.XtraEditors.SimpleButton()
		Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
		Me.PNLNorma = New DevExpress.XtraEditors.GroupControl()
		Me.btnCancelNorma = New DevExpress.XtraEditors.SimpleButton()
		Me.btnSaveNorma = New DevExpress.XtraEditors.SimpleButton()
		Me.txtNormaJM = New DevExpress.XtraEditors.TextEdit()
		Me.lblNormaJM = New DevExpress.XtraEditors.LabelControl()
		Me.txtNormaOpis = New DevExpress.XtraEditors.MemoEdit()
		Me.lblNormaOpis = New DevExpress.XtraEditors.LabelControl()
		Me.txtNormaSifra = New DevExpress.XtraEditors.TextEdit()
		Me.lblNormaSifra = New DevExpress.XtraEditors.LabelControl()
		Me.PNLRad = New DevExpress.XtraEditors.GroupControl()
		Me.lblNST = New DevExpress.XtraEditors.LabelControl()
		Me.txtNST = New DevExpress.XtraEditors.TextEdit()
		Me.lblNS8 = New DevExpress.XtraEditors.LabelControl()
		Me.lblNS7 = New DevExpress.XtraEditors.LabelControl()
		Me.lblNS6 = New DevExpress.XtraEditors.LabelControl()
		Me.lblNS5 = New DevExpress.XtraEditors.LabelControl()
		Me.lblNS4 = New DevExpress.XtraEditors.LabelControl()
		Me.lblNS3 = New DevExpress.XtraEditors.LabelControl()
		Me.ceNS8 = New DevExpress.XtraEditors.CalcEdit()
		Me.ceNS7 = New DevExpress.XtraEditors.CalcEdit()
		Me.ceNS6 = New DevExpress.XtraEditors.CalcEdit()
		Me.ceNS5 = New DevExpress.XtraEditors.CalcEdit()
		Me.ceNS4 = New DevExpress.XtraEditors.CalcEdit()
		Me.ceNS3 = New DevExpress.XtraEditors.CalcEdit()
		Me.ceNS2 = New DevExpress.XtraEditors.CalcEdit()
		Me.lblRBr = New DevExpress.XtraEditors.LabelControl()
		Me.seRBR = New DevExpress.XtraEditors.SpinEdit()
		Me.btnCancelRad = New DevExpress.XtraEditors.SimpleButton()
		Me.btnSaveRad = New DevExpress.XtraEditors.SimpleButton()
		Me.lblNS2 = New DevExpress.XtraEditors.LabelControl()
		Me.txtOpisRad = New DevExpress.XtraEditors.TextEdit()
		Me.lblOpisRad = New DevExpress.XtraEditors.LabelControl()
		Me.PNLMat = New DevExpress.XtraEditors.GroupControl()
		Me.lbnMat = New DevExpress.XtraEditors.LabelControl()
		Me.ceNormativ = New DevExpress.XtraEditors.CalcEdit()
		Me.btnCancelMat = New DevExpress.XtraEditors.SimpleButton()
		Me.btnSaveMat = New DevExpress.XtraEditors.SimpleButton()
		Me.lblNormativ = New DevExpress.XtraEditors.LabelControl()
		Me.txtMat = New DevExpress.XtraEditors.TextEdit()
		Me.lblMat = New DevExpress.XtraEditors.LabelControl()
		Me.PNLMas = New DevExpress.XtraEditors.GroupControl()
		Me.lbnMas = New DevExpress.XtraEditors.LabelControl()
		Me.ceNormativMas = New DevExpress.XtraEditors.CalcEdit()
		Me.btnCancelMas = New DevExpress.XtraEditors.SimpleButton()
		Me.btnSaveMas = New DevExpress.XtraEditors.SimpleButton()
		Me.lblNormativMas = New DevExpress.XtraEditors.LabelControl()
		Me.txtMas = New DevExpress.XtraEditors.TextEdit()
		Me.lblMas = New DevExpress.XtraEditors.LabelControl()
		Me.btnModifyMas = New DevExpress.XtraEditors.SimpleButton()
		Me.btnNewMas = New DevExpress.XtraEditors.SimpleButton()
		Me.GCMas = New DevExpress.XtraGrid.GridControl()
		Me.GVMas = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.col_MasinaID = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_NazivMas = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_JMMas = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_NormativMas = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
		CType(Me.GCVrste, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GVVrste, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GCNorme, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GVNorme, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GCRad, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GVRad, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GCMaterijal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GVMaterijal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PNLNorma, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PNLNorma.SuspendLayout()
		CType(Me.txtNormaJM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNormaOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNormaSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PNLRad, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PNLRad.SuspendLayout()
		CType(Me.txtNST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ceNS8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ceNS7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ceNS6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ceNS5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ceNS4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ceNS3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ceNS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.seRBR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtOpisRad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PNLMat, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PNLMat.SuspendLayout()
		CType(Me.ceNormativ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PNLMas, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PNLMas.SuspendLayout()
		CType(Me.ceNormativMas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GCMas, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GVMas, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TableLayoutPanel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'GCVrste
		'
		Me.GCVrste.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.GCVrste.Location = New System.Drawing.Point(12, 12)
		Me.GCVrste.MainView = Me.GVVrste
		Me.GCVrste.Name = "GCVrste"
		Me.GCVrste.Size = New System.Drawing.Size(213, 524)
		Me.GCVrste.TabIndex = 50
		Me.GCVrste.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVVrste})
		'
		'GVVrste
		'
		Me.GVVrste.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_VrstaRadaID, Me.col_Naziv})
		Me.GVVrste.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GVVrste.GridControl = Me.GCVrste
		Me.GVVrste.Name = "GVVrste"
		Me.GVVrste.OptionsBehavior.ReadOnly = True
		Me.GVVrste.OptionsCustomization.AllowGroup = False
		Me.GVVrste.OptionsLayout.StoreAllOptions = True
		Me.GVVrste.OptionsLayout.StoreAppearance = True
		Me.GVVrste.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
		Me.GVVrste.OptionsView.ShowGroupPanel = False
		Me.GVVrste.OptionsView.ShowIndicator = False
		'
		'col_VrstaRadaID
		'
		Me.col_VrstaRadaID.FieldName = "VR_ID"
		Me.col_VrstaRadaID.Name = "col_VrstaRadaID"
		Me.col_VrstaRadaID.OptionsColumn.AllowEdit = False
		Me.col_VrstaRadaID.OptionsColumn.AllowFocus = False
		Me.col_VrstaRadaID.OptionsColumn.FixedWidth = True
		Me.col_VrstaRadaID.Visible = True
		Me.col_VrstaRadaID.VisibleIndex = 0
		Me.col_VrstaRadaID.Width = 40
		'
		'col_Naziv
		'
		Me.col_Naziv.FieldName = "VR_NAZIV"
		Me.col_Naziv.Name = "col_Naziv"
		Me.col_Naziv.OptionsColumn.AllowEdit = False
		Me.col_Naziv.OptionsColumn.AllowFocus = False
		Me.col_Naziv.Visible = True
		Me.col_Naziv.VisibleIndex = 1
		Me.col_Naziv.Width = 129
		'
		'GCNorme
		'
		Me.TableLayoutPanel1.SetColumnSpan(Me.GCNorme, 2)
		Me.GCNorme.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GCNorme.Location = New System.Drawing.Point(3, 3)
		Me.GCNorme.MainView = Me.GVNorme
		Me.GCNorme.Name = "GCNorme"
		Me.GCNorme.Size = New System.Drawing.Size(543, 100)
		Me.GCNorme.TabIndex = 51
		Me.GCNorme.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVNorme})
		'
		'GVNorme
		'
		Me.GVNorme.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_NormaID, Me.col_Opis, Me.col_JM})
		Me.GVNorme.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GVNorme.GridControl = Me.GCNorme
		Me.GVNorme.Name = "GVNorme"
		Me.GVNorme.OptionsBehavior.ReadOnly = True
		Me.GVNorme.OptionsCustomization.AllowGroup = False
		Me.GVNorme.OptionsFilter.AllowFilterEditor = False
		Me.GVNorme.OptionsLayout.StoreAllOptions = True
		Me.GVNorme.OptionsLayout.StoreAppearance = True
		Me.GVNorme.OptionsView.ShowAutoFilterRow = True
		Me.GVNorme.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
		Me.GVNorme.OptionsView.ShowGroupPanel = False
		Me.GVNorme.OptionsView.ShowIndicator = False
		'
		'col_NormaID
		'
		Me.col_NormaID.FieldName = "NOR_ID"
		Me.col_NormaID.Name = "col_NormaID"
		Me.col_NormaID.OptionsColumn.AllowEdit = False
		Me.col_NormaID.OptionsColumn.AllowFocus = False
		Me.col_NormaID.OptionsColumn.FixedWidth = True
		Me.col_NormaID.Visible = True
		Me.col_NormaID.VisibleIndex = 0
		Me.col_NormaID.Width = 65
		'
		'col_Opis
		'
		Me.col_Opis.FieldName = "NOR_OPIS"
		Me.col_Opis.Name = "col_Opis"
		Me.col_Opis.OptionsColumn.AllowEdit = False
		Me.col_Opis.OptionsColumn.AllowFocus = False
		Me.col_Opis.Visible = True
		Me.col_Opis.VisibleIndex = 1
		Me.col_Opis.Width = 440
		'
		'col_JM
		'
		Me.col_JM.FieldName = "NOR_JM"
		Me.col_JM.Name = "col_JM"
		Me.col_JM.OptionsColumn.AllowEdit = False
		Me.col_JM.OptionsColumn.AllowFocus = False
		Me.col_JM.OptionsColumn.FixedWidth = True
		Me.col_JM.Visible = True
		Me.col_JM.VisibleIndex = 2
		Me.col_JM.Width = 40
		'
		'cboOpcije
		'
		Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.cboOpcije.EnterMoveNextControl = True
		Me.cboOpcije.Location = New System.Drawing.Point(199, 542)
		Me.cboOpcije.Name = "cboOpcije"
		Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
		Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
		Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
		Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cboOpcije.Properties.DropDownRows = 4
		Me.cboOpcije.Properties.NullText = ""
		Me.cboOpcije.Properties.ShowFooter = False
		Me.cboOpcije.Properties.ShowHeader = False
		Me.cboOpcije.Properties.ShowLines = False
		Me.cboOpcije.Size = New System.Drawing.Size(26, 18)
		Me.cboOpcije.TabIndex = 52
		'
		'GCRad
		'
		Me.TableLayoutPanel1.SetColumnSpan(Me.GCRad, 2)
		Me.GCRad.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GCRad.Location = New System.Drawing.Point(3, 139)
		Me.GCRad.MainView = Me.GVRad
		Me.GCRad.Name = "GCRad"
		Me.GCRad.Size = New System.Drawing.Size(543, 100)
		Me.GCRad.TabIndex = 53
		Me.GCRad.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVRad})
		'
		'GVRad
		'
		Me.GVRad.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_RBr, Me.col_OpisRad, Me.col_NS2, Me.col_NS3, Me.col_NS4, Me.col_NS5, Me.col_NS6, Me.col_NS7, Me.col_NS8, Me.col_NST})
		Me.GVRad.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GVRad.GridControl = Me.GCRad
		Me.GVRad.Name = "GVRad"
		Me.GVRad.OptionsBehavior.ReadOnly = True
		Me.GVRad.OptionsCustomization.AllowGroup = False
		Me.GVRad.OptionsFilter.AllowFilterEditor = False
		Me.GVRad.OptionsLayout.StoreAllOptions = True
		Me.GVRad.OptionsLayout.StoreAppearance = True
		Me.GVRad.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
		Me.GVRad.OptionsView.ShowFooter = True
		Me.GVRad.OptionsView.ShowGroupPanel = False
		Me.GVRad.OptionsView.ShowIndicator = False
		'
		'col_RBr
		'
		Me.col_RBr.FieldName = "NMR_RBR"
		Me.col_RBr.Name = "col_RBr"
		Me.col_RBr.OptionsColumn.AllowEdit = False
		Me.col_RBr.OptionsColumn.AllowFocus = False
		Me.col_RBr.OptionsColumn.FixedWidth = True
		Me.col_RBr.Visible = True
		Me.col_RBr.VisibleIndex = 0
		Me.col_RBr.Width = 40
		'
		'col_OpisRad
		'
		Me.col_OpisRad.FieldName = "NMR_OPIS"
		Me.col_OpisRad.Name = "col_OpisRad"
		Me.col_OpisRad.OptionsColumn.AllowEdit = False
		Me.col_OpisRad.OptionsColumn.AllowFocus = False
		Me.col_OpisRad.Visible = True
		Me.col_OpisRad.VisibleIndex = 1
		Me.col_OpisRad.Width = 130
		'
		'col_NS2
		'
		Me.col_NS2.AppearanceCell.Options.UseTextOptions = True
		Me.col_NS2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS2.AppearanceHeader.Options.UseTextOptions = True
		Me.col_NS2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS2.DisplayFormat.FormatString = "n3"
		Me.col_NS2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.col_NS2.FieldName = "NMR_NS2"
		Me.col_NS2.Name = "col_NS2"
		Me.col_NS2.OptionsColumn.AllowEdit = False
		Me.col_NS2.OptionsColumn.AllowFocus = False
		Me.col_NS2.SummaryItem.FieldName = "NMR_NS2"
		Me.col_NS2.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
		Me.col_NS2.Visible = True
		Me.col_NS2.VisibleIndex = 2
		Me.col_NS2.Width = 46
		'
		'col_NS3
		'
		Me.col_NS3.AppearanceCell.Options.UseTextOptions = True
		Me.col_NS3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS3.AppearanceHeader.Options.UseTextOptions = True
		Me.col_NS3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS3.DisplayFormat.FormatString = "n3"
		Me.col_NS3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.col_NS3.FieldName = "NMR_NS3"
		Me.col_NS3.Name = "col_NS3"
		Me.col_NS3.OptionsColumn.AllowEdit = False
		Me.col_NS3.OptionsColumn.AllowFocus = False
		Me.col_NS3.SummaryItem.FieldName = "NMR_NS3"
		Me.col_NS3.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
		Me.col_NS3.Visible = True
		Me.col_NS3.VisibleIndex = 3
		Me.col_NS3.Width = 46
		'
		'col_NS4
		'
		Me.col_NS4.AppearanceCell.Options.UseTextOptions = True
		Me.col_NS4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS4.AppearanceHeader.Options.UseTextOptions = True
		Me.col_NS4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS4.DisplayFormat.FormatString = "n3"
		Me.col_NS4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.col_NS4.FieldName = "NMR_NS4"
		Me.col_NS4.Name = "col_NS4"
		Me.col_NS4.OptionsColumn.AllowEdit = False
		Me.col_NS4.OptionsColumn.AllowFocus = False
		Me.col_NS4.SummaryItem.FieldName = "NMR_NS4"
		Me.col_NS4.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
		Me.col_NS4.Visible = True
		Me.col_NS4.VisibleIndex = 4
		Me.col_NS4.Width = 46
		'
		'col_NS5
		'
		Me.col_NS5.AppearanceCell.Options.UseTextOptions = True
		Me.col_NS5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS5.AppearanceHeader.Options.UseTextOptions = True
		Me.col_NS5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS5.DisplayFormat.FormatString = "n3"
		Me.col_NS5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.col_NS5.FieldName = "NMR_NS5"
		Me.col_NS5.Name = "col_NS5"
		Me.col_NS5.OptionsColumn.AllowEdit = False
		Me.col_NS5.OptionsColumn.AllowFocus = False
		Me.col_NS5.SummaryItem.FieldName = "NMR_NS5"
		Me.col_NS5.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
		Me.col_NS5.Visible = True
		Me.col_NS5.VisibleIndex = 5
		Me.col_NS5.Width = 46
		'
		'col_NS6
		'
		Me.col_NS6.AppearanceCell.Options.UseTextOptions = True
		Me.col_NS6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS6.AppearanceHeader.Options.UseTextOptions = True
		Me.col_NS6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS6.DisplayFormat.FormatString = "n3"
		Me.col_NS6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.col_NS6.FieldName = "NMR_NS6"
		Me.col_NS6.Name = "col_NS6"
		Me.col_NS6.OptionsColumn.AllowEdit = False
		Me.col_NS6.OptionsColumn.AllowFocus = False
		Me.col_NS6.SummaryItem.FieldName = "NMR_NS6"
		Me.col_NS6.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
		Me.col_NS6.Visible = True
		Me.col_NS6.VisibleIndex = 6
		Me.col_NS6.Width = 46
		'
		'col_NS7
		'
		Me.col_NS7.AppearanceCell.Options.UseTextOptions = True
		Me.col_NS7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS7.AppearanceHeader.Options.UseTextOptions = True
		Me.col_NS7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS7.DisplayFormat.FormatString = "n3"
		Me.col_NS7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.col_NS7.FieldName = "NMR_NS7"
		Me.col_NS7.Name = "col_NS7"
		Me.col_NS7.OptionsColumn.AllowEdit = False
		Me.col_NS7.OptionsColumn.AllowFocus = False
		Me.col_NS7.SummaryItem.FieldName = "NMR_NS7"
		Me.col_NS7.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
		Me.col_NS7.Visible = True
		Me.col_NS7.VisibleIndex = 7
		Me.col_NS7.Width = 46
		'
		'col_NS8
		'
		Me.col_NS8.AppearanceCell.Options.UseTextOptions = True
		Me.col_NS8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS8.AppearanceHeader.Options.UseTextOptions = True
		Me.col_NS8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NS8.DisplayFormat.FormatString = "n3"
		Me.col_NS8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.col_NS8.FieldName = "NMR_NS8"
		Me.col_NS8.Name = "col_NS8"
		Me.col_NS8.OptionsColumn.AllowEdit = False
		Me.col_NS8.OptionsColumn.AllowFocus = False
		Me.col_NS8.SummaryItem.FieldName = "NMR_NS8"
		Me.col_NS8.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
		Me.col_NS8.Visible = True
		Me.col_NS8.VisibleIndex = 8
		Me.col_NS8.Width = 46
		'
		'col_NST
		'
		Me.col_NST.AppearanceCell.Options.UseTextOptions = True
		Me.col_NST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NST.AppearanceHeader.Options.UseTextOptions = True
		Me.col_NST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NST.DisplayFormat.FormatString = "n3"
		Me.col_NST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.col_NST.FieldName = "NMR_NST"
		Me.col_NST.Name = "col_NST"
		Me.col_NST.OptionsColumn.AllowEdit = False
		Me.col_NST.OptionsColumn.AllowFocus = False
		Me.col_NST.SummaryItem.FieldName = "NMR_NST"
		Me.col_NST.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
		Me.col_NST.Visible = True
		Me.col_NST.VisibleIndex = 9
		Me.col_NST.Width = 53
		'
		'GCMaterijal
		'
		Me.TableLayoutPanel1.SetColumnSpan(Me.GCMaterijal, 2)
		Me.GCMaterijal.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GCMaterijal.Location = New System.Drawing.Point(3, 275)
		Me.GCMaterijal.MainView = Me.GVMaterijal
		Me.GCMaterijal.Name = "GCMaterijal"
		Me.GCMaterijal.Size = New System.Drawing.Size(543, 100)
		Me.GCMaterijal.TabIndex = 54
		Me.GCMaterijal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVMaterijal})
		'
		'GVMaterijal
		'
		Me.GVMaterijal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_MaterijalID, Me.col_NazivMat, Me.col_JMMat, Me.col_Normativ})
		Me.GVMaterijal.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GVMaterijal.GridControl = Me.GCMaterijal
		Me.GVMaterijal.Name = "GVMaterijal"
		Me.GVMaterijal.OptionsBehavior.ReadOnly = True
		Me.GVMaterijal.OptionsCustomization.AllowGroup = False
		Me.GVMaterijal.OptionsFilter.AllowFilterEditor = False
		Me.GVMaterijal.OptionsLayout.StoreAllOptions = True
		Me.GVMaterijal.OptionsLayout.StoreAppearance = True
		Me.GVMaterijal.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
		Me.GVMaterijal.OptionsView.ShowGroupPanel = False
		Me.GVMaterijal.OptionsView.ShowIndicator = False
		'
		'col_MaterijalID
		'
		Me.col_MaterijalID.FieldName = "MAT_ID"
		Me.col_MaterijalID.Name = "col_MaterijalID"
		Me.col_MaterijalID.OptionsColumn.AllowEdit = False
		Me.col_MaterijalID.OptionsColumn.AllowFocus = False
		Me.col_MaterijalID.OptionsColumn.FixedWidth = True
		Me.col_MaterijalID.Visible = True
		Me.col_MaterijalID.VisibleIndex = 0
		Me.col_MaterijalID.Width = 85
		'
		'col_NazivMat
		'
		Me.col_NazivMat.FieldName = "MAT_NAZIV"
		Me.col_NazivMat.Name = "col_NazivMat"
		Me.col_NazivMat.OptionsColumn.AllowEdit = False
		Me.col_NazivMat.OptionsColumn.AllowFocus = False
		Me.col_NazivMat.Visible = True
		Me.col_NazivMat.VisibleIndex = 1
		Me.col_NazivMat.Width = 323
		'
		'col_JMMat
		'
		Me.col_JMMat.FieldName = "MAT_JM"
		Me.col_JMMat.Name = "col_JMMat"
		Me.col_JMMat.OptionsColumn.AllowEdit = False
		Me.col_JMMat.OptionsColumn.AllowFocus = False
		Me.col_JMMat.Visible = True
		Me.col_JMMat.VisibleIndex = 2
		Me.col_JMMat.Width = 68
		'
		'col_Normativ
		'
		Me.col_Normativ.AppearanceCell.Options.UseTextOptions = True
		Me.col_Normativ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_Normativ.AppearanceHeader.Options.UseTextOptions = True
		Me.col_Normativ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_Normativ.DisplayFormat.FormatString = "n3"
		Me.col_Normativ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.col_Normativ.FieldName = "NM_NORMATIV"
		Me.col_Normativ.Name = "col_Normativ"
		Me.col_Normativ.OptionsColumn.AllowEdit = False
		Me.col_Normativ.OptionsColumn.AllowFocus = False
		Me.col_Normativ.Visible = True
		Me.col_Normativ.VisibleIndex = 3
		Me.col_Normativ.Width = 69
		'
		'btnNewNorma
		'
		Me.btnNewNorma.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnNewNorma.Location = New System.Drawing.Point(391, 109)
		Me.btnNewNorma.Name = "btnNewNorma"
		Me.btnNewNorma.Size = New System.Drawing.Size(75, 23)
		Me.btnNewNorma.TabIndex = 55
		Me.btnNewNorma.Text = "nova"
		'
		'btnModifyNorma
		'
		Me.btnModifyNorma.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnModifyNorma.Location = New System.Drawing.Point(472, 109)
		Me.btnModifyNorma.Name = "btnModifyNorma"
		Me.btnModifyNorma.Size = New System.Drawing.Size(74, 23)
		Me.btnModifyNorma.TabIndex = 56
		Me.btnModifyNorma.Text = "izmjeni"
		'
		'btnModifyRad
		'
		Me.btnModifyRad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnModifyRad.Location = New System.Drawing.Point(472, 245)
		Me.btnModifyRad.Name = "btnModifyRad"
		Me.btnModifyRad.Size = New System.Drawing.Size(74, 23)
		Me.btnModifyRad.TabIndex = 58
		Me.btnModifyRad.Text = "izmjeni"
		'
		'btnNewRad
		'
		Me.btnNewRad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnNewRad.Location = New System.Drawing.Point(391, 245)
		Me.btnNewRad.Name = "btnNewRad"
		Me.btnNewRad.Size = New System.Drawing.Size(75, 23)
		Me.btnNewRad.TabIndex = 57
		Me.btnNewRad.Text = "nova"
		'
		'btnModifyMat
		'
		Me.btnModifyMat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnModifyMat.Location = New System.Drawing.Point(472, 381)
		Me.btnModifyMat.Name = "btnModifyMat"
		Me.btnModifyMat.Size = New System.Drawing.Size(74, 23)
		Me.btnModifyMat.TabIndex = 60
		Me.btnModifyMat.Text = "izmjeni"
		'
		'btnNewMaterijal
		'
		Me.btnNewMaterijal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnNewMaterijal.Location = New System.Drawing.Point(391, 381)
		Me.btnNewMaterijal.Name = "btnNewMaterijal"
		Me.btnNewMaterijal.Size = New System.Drawing.Size(75, 23)
		Me.btnNewMaterijal.TabIndex = 59
		Me.btnNewMaterijal.Text = "nova"
		'
		'btnIzlaz
		'
		Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnIzlaz.Location = New System.Drawing.Point(12, 536)
		Me.btnIzlaz.Name = "btnIzlaz"
		Me.btnIzlaz.Size = New System.Drawing.Size(75, 23)
		Me.btnIzlaz.TabIndex = 61
		Me.btnIzlaz.Text = "izlaz"
		'
		'PNLNorma
		'
		Me.PNLNorma.Controls.Add(Me.btnCancelNorma)
		Me.PNLNorma.Controls.Add(Me.btnSaveNorma)
		Me.PNLNorma.Controls.Add(Me.txtNormaJM)
		Me.PNLNorma.Controls.Add(Me.lblNormaJM)
		Me.PNLNorma.Controls.Add(Me.txtNormaOpis)
		Me.PNLNorma.Controls.Add(Me.lblNormaOpis)
		Me.PNLNorma.Controls.Add(Me.txtNormaSifra)
		Me.PNLNorma.Controls.Add(Me.lblNormaSifra)
		Me.PNLNorma.Location = New System.Drawing.Point(1000, 0)
		Me.PNLNorma.Name = "PNLNorma"
		Me.PNLNorma.Size = New System.Drawing.Size(768, 547)
		Me.PNLNorma.TabIndex = 62
		Me.PNLNorma.Text = "PNLNorma"
		Me.PNLNorma.Visible = False
		'
		'btnCancelNorma
		'
		Me.btnCancelNorma.Location = New System.Drawing.Point(666, 501)
		Me.btnCancelNorma.Name = "btnCancelNorma"
		Me.btnCancelNorma.Size = New System.Drawing.Size(75, 23)
		Me.btnCancelNorma.TabIndex = 11
		Me.btnCancelNorma.Text = "otkazi"
		'
		'btnSaveNorma
		'
		Me.btnSaveNorma.Location = New System.Drawing.Point(585, 501)
		Me.btnSaveNorma.Name = "btnSaveNorma"
		Me.btnSaveNorma.Size = New System.Drawing.Size(75, 23)
		Me.btnSaveNorma.TabIndex = 9
		Me.btnSaveNorma.Text = "snimi"
		'
		'txtNormaJM
		'
		Me.txtNormaJM.EditValue = ""
		Me.txtNormaJM.EnterMoveNextControl = True
		Me.txtNormaJM.Location = New System.Drawing.Point(175, 298)
		Me.txtNormaJM.Name = "txtNormaJM"
		Me.txtNormaJM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtNormaJM.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtNormaJM.Properties.MaxLength = 3
		Me.txtNormaJM.Size = New System.Drawing.Size(126, 20)
		Me.txtNormaJM.TabIndex = 7
		'
		'lblNormaJM
		'
		Me.lblNormaJM.Location = New System.Drawing.Point(175, 279)
		Me.lblNormaJM.Name = "lblNormaJM"
		Me.lblNormaJM.Size = New System.Drawing.Size(54, 13)
		Me.lblNormaJM.TabIndex = 6
		Me.lblNormaJM.Text = "lblNormaJM"
		'
		'txtNormaOpis
		'
		Me.txtNormaOpis.EnterMoveNextControl = True
		Me.txtNormaOpis.Location = New System.Drawing.Point(175, 163)
		Me.txtNormaOpis.Name = "txtNormaOpis"
		Me.txtNormaOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtNormaOpis.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtNormaOpis.Properties.MaxLength = 300
		Me.txtNormaOpis.Size = New System.Drawing.Size(512, 96)
		Me.txtNormaOpis.TabIndex = 5
		'
		'lblNormaOpis
		'
		Me.lblNormaOpis.Location = New System.Drawing.Point(175, 144)
		Me.lblNormaOpis.Name = "lblNormaOpis"
		Me.lblNormaOpis.Size = New System.Drawing.Size(62, 13)
		Me.lblNormaOpis.TabIndex = 4
		Me.lblNormaOpis.Text = "lblNormaOpis"
		'
		'txtNormaSifra
		'
		Me.txtNormaSifra.EditValue = ""
		Me.txtNormaSifra.EnterMoveNextControl = True
		Me.txtNormaSifra.Location = New System.Drawing.Point(175, 107)
		Me.txtNormaSifra.Name = "txtNormaSifra"
		Me.txtNormaSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtNormaSifra.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtNormaSifra.Properties.MaxLength = 6
		Me.txtNormaSifra.Size = New System.Drawing.Size(126, 20)
		Me.txtNormaSifra.TabIndex = 3
		'
		'lblNormaSifra
		'
		Me.lblNormaSifra.Location = New System.Drawing.Point(175, 88)
		Me.lblNormaSifra.Name = "lblNormaSifra"
		Me.lblNormaSifra.Size = New System.Drawing.Size(63, 13)
		Me.lblNormaSifra.TabIndex = 2
		Me.lblNormaSifra.Text = "lblNormaSifra"
		'
		'PNLRad
		'
		Me.PNLRad.Controls.Add(Me.lblNST)
		Me.PNLRad.Controls.Add(Me.txtNST)
		Me.PNLRad.Controls.Add(Me.lblNS8)
		Me.PNLRad.Controls.Add(Me.lblNS7)
		Me.PNLRad.Controls.Add(Me.lblNS6)
		Me.PNLRad.Controls.Add(Me.lblNS5)
		Me.PNLRad.Controls.Add(Me.lblNS4)
		Me.PNLRad.Controls.Add(Me.lblNS3)
		Me.PNLRad.Controls.Add(Me.ceNS8)
		Me.PNLRad.Controls.Add(Me.ceNS7)
		Me.PNLRad.Controls.Add(Me.ceNS6)
		Me.PNLRad.Controls.Add(Me.ceNS5)
		Me.PNLRad.Controls.Add(Me.ceNS4)
		Me.PNLRad.Controls.Add(Me.ceNS3)
		Me.PNLRad.Controls.Add(Me.ceNS2)
		Me.PNLRad.Controls.Add(Me.lblRBr)
		Me.PNLRad.Controls.Add(Me.seRBR)
		Me.PNLRad.Controls.Add(Me.btnCancelRad)
		Me.PNLRad.Controls.Add(Me.btnSaveRad)
		Me.PNLRad.Controls.Add(Me.lblNS2)
		Me.PNLRad.Controls.Add(Me.txtOpisRad)
		Me.PNLRad.Controls.Add(Me.lblOpisRad)
		Me.PNLRad.Location = New System.Drawing.Point(1000, 0)
		Me.PNLRad.Name = "PNLRad"
		Me.PNLRad.Size = New System.Drawing.Size(768, 547)
		Me.PNLRad.TabIndex = 63
		Me.PNLRad.Text = "PNLRad"
		Me.PNLRad.Visible = False
		'
		'lblNST
		'
		Me.lblNST.Location = New System.Drawing.Point(219, 409)
		Me.lblNST.Name = "lblNST"
		Me.lblNST.Size = New System.Drawing.Size(29, 13)
		Me.lblNST.TabIndex = 28
		Me.lblNST.Text = "lblNST"
		'
		'txtNST
		'
		Me.txtNST.EditValue = ""
		Me.txtNST.Enabled = False
		Me.txtNST.EnterMoveNextControl = True
		Me.txtNST.Location = New System.Drawing.Point(304, 406)
		Me.txtNST.Name = "txtNST"
		Me.txtNST.Properties.Appearance.Options.UseTextOptions = True
		Me.txtNST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.txtNST.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtNST.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtNST.Properties.MaxLength = 50
		Me.txtNST.Size = New System.Drawing.Size(100, 20)
		Me.txtNST.TabIndex = 10
		'
		'lblNS8
		'
		Me.lblNS8.Location = New System.Drawing.Point(219, 378)
		Me.lblNS8.Name = "lblNS8"
		Me.lblNS8.Size = New System.Drawing.Size(29, 13)
		Me.lblNS8.TabIndex = 26
		Me.lblNS8.Text = "lblNS8"
		'
		'lblNS7
		'
		Me.lblNS7.Location = New System.Drawing.Point(219, 352)
		Me.lblNS7.Name = "lblNS7"
		Me.lblNS7.Size = New System.Drawing.Size(29, 13)
		Me.lblNS7.TabIndex = 25
		Me.lblNS7.Text = "lblNS7"
		'
		'lblNS6
		'
		Me.lblNS6.Location = New System.Drawing.Point(219, 326)
		Me.lblNS6.Name = "lblNS6"
		Me.lblNS6.Size = New System.Drawing.Size(29, 13)
		Me.lblNS6.TabIndex = 24
		Me.lblNS6.Text = "lblNS6"
		'
		'lblNS5
		'
		Me.lblNS5.Location = New System.Drawing.Point(219, 300)
		Me.lblNS5.Name = "lblNS5"
		Me.lblNS5.Size = New System.Drawing.Size(29, 13)
		Me.lblNS5.TabIndex = 23
		Me.lblNS5.Text = "lblNS5"
		'
		'lblNS4
		'
		Me.lblNS4.Location = New System.Drawing.Point(219, 272)
		Me.lblNS4.Name = "lblNS4"
		Me.lblNS4.Size = New System.Drawing.Size(29, 13)
		Me.lblNS4.TabIndex = 22
		Me.lblNS4.Text = "lblNS4"
		'
		'lblNS3
		'
		Me.lblNS3.Location = New System.Drawing.Point(219, 246)
		Me.lblNS3.Name = "lblNS3"
		Me.lblNS3.Size = New System.Drawing.Size(29, 13)
		Me.lblNS3.TabIndex = 21
		Me.lblNS3.Text = "lblNS3"
		'
		'ceNS8
		'
		Me.ceNS8.EnterMoveNextControl = True
		Me.ceNS8.Location = New System.Drawing.Point(304, 375)
		Me.ceNS8.Name = "ceNS8"
		Me.ceNS8.Properties.Appearance.Options.UseTextOptions = True
		Me.ceNS8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.ceNS8.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.ceNS8.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.ceNS8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.ceNS8.Properties.DisplayFormat.FormatString = "n3"
		Me.ceNS8.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS8.Properties.EditFormat.FormatString = "n3"
		Me.ceNS8.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS8.Properties.Mask.EditMask = "n3"
		Me.ceNS8.Properties.Precision = 3
		Me.ceNS8.Size = New System.Drawing.Size(100, 20)
		Me.ceNS8.TabIndex = 9
		'
		'ceNS7
		'
		Me.ceNS7.EnterMoveNextControl = True
		Me.ceNS7.Location = New System.Drawing.Point(304, 349)
		Me.ceNS7.Name = "ceNS7"
		Me.ceNS7.Properties.Appearance.Options.UseTextOptions = True
		Me.ceNS7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.ceNS7.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.ceNS7.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.ceNS7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.ceNS7.Properties.DisplayFormat.FormatString = "n3"
		Me.ceNS7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS7.Properties.EditFormat.FormatString = "n3"
		Me.ceNS7.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS7.Properties.Mask.EditMask = "n3"
		Me.ceNS7.Properties.Precision = 3
		Me.ceNS7.Size = New System.Drawing.Size(100, 20)
		Me.ceNS7.TabIndex = 8
		'
		'ceNS6
		'
		Me.ceNS6.EnterMoveNextControl = True
		Me.ceNS6.Location = New System.Drawing.Point(304, 323)
		Me.ceNS6.Name = "ceNS6"
		Me.ceNS6.Properties.Appearance.Options.UseTextOptions = True
		Me.ceNS6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.ceNS6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.ceNS6.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.ceNS6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.ceNS6.Properties.DisplayFormat.FormatString = "n3"
		Me.ceNS6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS6.Properties.EditFormat.FormatString = "n3"
		Me.ceNS6.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS6.Properties.Mask.EditMask = "n3"
		Me.ceNS6.Properties.Precision = 3
		Me.ceNS6.Size = New System.Drawing.Size(100, 20)
		Me.ceNS6.TabIndex = 7
		'
		'ceNS5
		'
		Me.ceNS5.EnterMoveNextControl = True
		Me.ceNS5.Location = New System.Drawing.Point(304, 297)
		Me.ceNS5.Name = "ceNS5"
		Me.ceNS5.Properties.Appearance.Options.UseTextOptions = True
		Me.ceNS5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.ceNS5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.ceNS5.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.ceNS5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.ceNS5.Properties.DisplayFormat.FormatString = "n3"
		Me.ceNS5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS5.Properties.EditFormat.FormatString = "n3"
		Me.ceNS5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS5.Properties.Mask.EditMask = "n3"
		Me.ceNS5.Properties.Precision = 3
		Me.ceNS5.Size = New System.Drawing.Size(100, 20)
		Me.ceNS5.TabIndex = 6
		'
		'ceNS4
		'
		Me.ceNS4.EnterMoveNextControl = True
		Me.ceNS4.Location = New System.Drawing.Point(304, 269)
		Me.ceNS4.Name = "ceNS4"
		Me.ceNS4.Properties.Appearance.Options.UseTextOptions = True
		Me.ceNS4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.ceNS4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.ceNS4.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.ceNS4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.ceNS4.Properties.DisplayFormat.FormatString = "n3"
		Me.ceNS4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS4.Properties.EditFormat.FormatString = "n3"
		Me.ceNS4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS4.Properties.Mask.EditMask = "n3"
		Me.ceNS4.Properties.Precision = 3
		Me.ceNS4.Size = New System.Drawing.Size(100, 20)
		Me.ceNS4.TabIndex = 5
		'
		'ceNS3
		'
		Me.ceNS3.EnterMoveNextControl = True
		Me.ceNS3.Location = New System.Drawing.Point(304, 243)
		Me.ceNS3.Name = "ceNS3"
		Me.ceNS3.Properties.Appearance.Options.UseTextOptions = True
		Me.ceNS3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.ceNS3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.ceNS3.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.ceNS3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.ceNS3.Properties.DisplayFormat.FormatString = "n3"
		Me.ceNS3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS3.Properties.EditFormat.FormatString = "n3"
		Me.ceNS3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS3.Properties.Mask.EditMask = "n3"
		Me.ceNS3.Properties.Precision = 3
		Me.ceNS3.Size = New System.Drawing.Size(100, 20)
		Me.ceNS3.TabIndex = 4
		'
		'ceNS2
		'
		Me.ceNS2.EnterMoveNextControl = True
		Me.ceNS2.Location = New System.Drawing.Point(304, 217)
		Me.ceNS2.Name = "ceNS2"
		Me.ceNS2.Properties.Appearance.Options.UseTextOptions = True
		Me.ceNS2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.ceNS2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.ceNS2.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.ceNS2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.ceNS2.Properties.DisplayFormat.FormatString = "n3"
		Me.ceNS2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS2.Properties.EditFormat.FormatString = "n3"
		Me.ceNS2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNS2.Properties.Mask.EditMask = "n3"
		Me.ceNS2.Properties.Precision = 3
		Me.ceNS2.Size = New System.Drawing.Size(100, 20)
		Me.ceNS2.TabIndex = 3
		'
		'lblRBr
		'
		Me.lblRBr.Location = New System.Drawing.Point(219, 82)
		Me.lblRBr.Name = "lblRBr"
		Me.lblRBr.Size = New System.Drawing.Size(27, 13)
		Me.lblRBr.TabIndex = 13
		Me.lblRBr.Text = "lblRBr"
		'
		'seRBR
		'
		Me.seRBR.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
		Me.seRBR.EnterMoveNextControl = True
		Me.seRBR.Location = New System.Drawing.Point(219, 101)
		Me.seRBR.Name = "seRBR"
		Me.seRBR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.seRBR.Properties.DisplayFormat.FormatString = "n0"
		Me.seRBR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.seRBR.Properties.EditFormat.FormatString = "n0"
		Me.seRBR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.seRBR.Properties.Mask.EditMask = "n0"
		Me.seRBR.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
		Me.seRBR.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
		Me.seRBR.Size = New System.Drawing.Size(100, 20)
		Me.seRBR.TabIndex = 1
		'
		'btnCancelRad
		'
		Me.btnCancelRad.Location = New System.Drawing.Point(666, 501)
		Me.btnCancelRad.Name = "btnCancelRad"
		Me.btnCancelRad.Size = New System.Drawing.Size(75, 23)
		Me.btnCancelRad.TabIndex = 12
		Me.btnCancelRad.Text = "otkazi"
		'
		'btnSaveRad
		'
		Me.btnSaveRad.Location = New System.Drawing.Point(585, 501)
		Me.btnSaveRad.Name = "btnSaveRad"
		Me.btnSaveRad.Size = New System.Drawing.Size(75, 23)
		Me.btnSaveRad.TabIndex = 11
		Me.btnSaveRad.Text = "snimi"
		'
		'lblNS2
		'
		Me.lblNS2.Location = New System.Drawing.Point(219, 220)
		Me.lblNS2.Name = "lblNS2"
		Me.lblNS2.Size = New System.Drawing.Size(29, 13)
		Me.lblNS2.TabIndex = 6
		Me.lblNS2.Text = "lblNS2"
		'
		'txtOpisRad
		'
		Me.txtOpisRad.EditValue = ""
		Me.txtOpisRad.EnterMoveNextControl = True
		Me.txtOpisRad.Location = New System.Drawing.Point(219, 158)
		Me.txtOpisRad.Name = "txtOpisRad"
		Me.txtOpisRad.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtOpisRad.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtOpisRad.Properties.MaxLength = 50
		Me.txtOpisRad.Size = New System.Drawing.Size(427, 20)
		Me.txtOpisRad.TabIndex = 2
		'
		'lblOpisRad
		'
		Me.lblOpisRad.Location = New System.Drawing.Point(219, 139)
		Me.lblOpisRad.Name = "lblOpisRad"
		Me.lblOpisRad.Size = New System.Drawing.Size(50, 13)
		Me.lblOpisRad.TabIndex = 2
		Me.lblOpisRad.Text = "lblOpisRad"
		'
		'PNLMat
		'
		Me.PNLMat.Controls.Add(Me.lbnMat)
		Me.PNLMat.Controls.Add(Me.ceNormativ)
		Me.PNLMat.Controls.Add(Me.btnCancelMat)
		Me.PNLMat.Controls.Add(Me.btnSaveMat)
		Me.PNLMat.Controls.Add(Me.lblNormativ)
		Me.PNLMat.Controls.Add(Me.txtMat)
		Me.PNLMat.Controls.Add(Me.lblMat)
		Me.PNLMat.Location = New System.Drawing.Point(1000, 0)
		Me.PNLMat.Name = "PNLMat"
		Me.PNLMat.Size = New System.Drawing.Size(768, 547)
		Me.PNLMat.TabIndex = 64
		Me.PNLMat.Text = "PNLMat"
		Me.PNLMat.Visible = False
		'
		'lbnMat
		'
		Me.lbnMat.Location = New System.Drawing.Point(441, 192)
		Me.lbnMat.Name = "lbnMat"
		Me.lbnMat.Size = New System.Drawing.Size(32, 13)
		Me.lbnMat.TabIndex = 29
		Me.lbnMat.Text = "lbnMat"
		'
		'ceNormativ
		'
		Me.ceNormativ.EnterMoveNextControl = True
		Me.ceNormativ.Location = New System.Drawing.Point(320, 215)
		Me.ceNormativ.Name = "ceNormativ"
		Me.ceNormativ.Properties.Appearance.Options.UseTextOptions = True
		Me.ceNormativ.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.ceNormativ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.ceNormativ.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.ceNormativ.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.ceNormativ.Properties.DisplayFormat.FormatString = "n3"
		Me.ceNormativ.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNormativ.Properties.EditFormat.FormatString = "n3"
		Me.ceNormativ.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNormativ.Properties.Mask.EditMask = "n3"
		Me.ceNormativ.Properties.Precision = 3
		Me.ceNormativ.Size = New System.Drawing.Size(115, 20)
		Me.ceNormativ.TabIndex = 3
		'
		'btnCancelMat
		'
		Me.btnCancelMat.Location = New System.Drawing.Point(666, 501)
		Me.btnCancelMat.Name = "btnCancelMat"
		Me.btnCancelMat.Size = New System.Drawing.Size(75, 23)
		Me.btnCancelMat.TabIndex = 12
		Me.btnCancelMat.Text = "otkazi"
		'
		'btnSaveMat
		'
		Me.btnSaveMat.Location = New System.Drawing.Point(585, 501)
		Me.btnSaveMat.Name = "btnSaveMat"
		Me.btnSaveMat.Size = New System.Drawing.Size(75, 23)
		Me.btnSaveMat.TabIndex = 11
		Me.btnSaveMat.Text = "snimi"
		'
		'lblNormativ
		'
		Me.lblNormativ.Location = New System.Drawing.Point(213, 218)
		Me.lblNormativ.Name = "lblNormativ"
		Me.lblNormativ.Size = New System.Drawing.Size(53, 13)
		Me.lblNormativ.TabIndex = 6
		Me.lblNormativ.Text = "lblNormativ"
		'
		'txtMat
		'
		Me.txtMat.EditValue = ""
		Me.txtMat.EnterMoveNextControl = True
		Me.txtMat.Location = New System.Drawing.Point(320, 189)
		Me.txtMat.Name = "txtMat"
		Me.txtMat.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtMat.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtMat.Properties.MaxLength = 6
		Me.txtMat.Size = New System.Drawing.Size(115, 20)
		Me.txtMat.TabIndex = 2
		'
		'lblMat
		'
		Me.lblMat.Location = New System.Drawing.Point(213, 192)
		Me.lblMat.Name = "lblMat"
		Me.lblMat.Size = New System.Drawing.Size(28, 13)
		Me.lblMat.TabIndex = 2
		Me.lblMat.Text = "lblMat"
		'
		'PNLMas
		'
		Me.PNLMas.Controls.Add(Me.lbnMas)
		Me.PNLMas.Controls.Add(Me.ceNormativMas)
		Me.PNLMas.Controls.Add(Me.btnCancelMas)
		Me.PNLMas.Controls.Add(Me.btnSaveMas)
		Me.PNLMas.Controls.Add(Me.lblNormativMas)
		Me.PNLMas.Controls.Add(Me.txtMas)
		Me.PNLMas.Controls.Add(Me.lblMas)
		Me.PNLMas.Location = New System.Drawing.Point(1000, 0)
		Me.PNLMas.Name = "PNLMas"
		Me.PNLMas.Size = New System.Drawing.Size(768, 547)
		Me.PNLMas.TabIndex = 65
		Me.PNLMas.Text = "PNLMas"
		Me.PNLMas.Visible = False
		'
		'lbnMas
		'
		Me.lbnMas.Location = New System.Drawing.Point(441, 192)
		Me.lbnMas.Name = "lbnMas"
		Me.lbnMas.Size = New System.Drawing.Size(33, 13)
		Me.lbnMas.TabIndex = 29
		Me.lbnMas.Text = "lbnMas"
		'
		'ceNormativMas
		'
		Me.ceNormativMas.EnterMoveNextControl = True
		Me.ceNormativMas.Location = New System.Drawing.Point(320, 215)
		Me.ceNormativMas.Name = "ceNormativMas"
		Me.ceNormativMas.Properties.Appearance.Options.UseTextOptions = True
		Me.ceNormativMas.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.ceNormativMas.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.ceNormativMas.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.ceNormativMas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.ceNormativMas.Properties.DisplayFormat.FormatString = "n3"
		Me.ceNormativMas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNormativMas.Properties.EditFormat.FormatString = "n3"
		Me.ceNormativMas.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.ceNormativMas.Properties.Mask.EditMask = "n3"
		Me.ceNormativMas.Properties.Precision = 3
		Me.ceNormativMas.Size = New System.Drawing.Size(115, 20)
		Me.ceNormativMas.TabIndex = 3
		'
		'btnCancelMas
		'
		Me.btnCancelMas.Location = New System.Drawing.Point(666, 501)
		Me.btnCancelMas.Name = "btnCancelMas"
		Me.btnCancelMas.Size = New System.Drawing.Size(75, 23)
		Me.btnCancelMas.TabIndex = 12
		Me.btnCancelMas.Text = "otkazi"
		'
		'btnSaveMas
		'
		Me.btnSaveMas.Location = New System.Drawing.Point(585, 501)
		Me.btnSaveMas.Name = "btnSaveMas"
		Me.btnSaveMas.Size = New System.Drawing.Size(75, 23)
		Me.btnSaveMas.TabIndex = 11
		Me.btnSaveMas.Text = "snimi"
		'
		'lblNormativMas
		'
		Me.lblNormativMas.Location = New System.Drawing.Point(213, 218)
		Me.lblNormativMas.Name = "lblNormativMas"
		Me.lblNormativMas.Size = New System.Drawing.Size(72, 13)
		Me.lblNormativMas.TabIndex = 6
		Me.lblNormativMas.Text = "lblNormativMas"
		'
		'txtMas
		'
		Me.txtMas.EditValue = ""
		Me.txtMas.EnterMoveNextControl = True
		Me.txtMas.Location = New System.Drawing.Point(320, 189)
		Me.txtMas.Name = "txtMas"
		Me.txtMas.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.txtMas.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.txtMas.Properties.MaxLength = 6
		Me.txtMas.Size = New System.Drawing.Size(115, 20)
		Me.txtMas.TabIndex = 2
		'
		'lblMas
		'
		Me.lblMas.Location = New System.Drawing.Point(213, 192)
		Me.lblMas.Name = "lblMas"
		Me.lblMas.Size = New System.Drawing.Size(29, 13)
		Me.lblMas.TabIndex = 2
		Me.lblMas.Text = "lblMas"
		'
		'btnModifyMas
		'
		Me.btnModifyMas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnModifyMas.Location = New System.Drawing.Point(472, 517)
		Me.btnModifyMas.Name = "btnModifyMas"
		Me.btnModifyMas.Size = New System.Drawing.Size(74, 23)
		Me.btnModifyMas.TabIndex = 68
		Me.btnModifyMas.Text = "izmjeni"
		'
		'btnNewMas
		'
		Me.btnNewMas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnNewMas.Location = New System.Drawing.Point(391, 517)
		Me.btnNewMas.Name = "btnNewMas"
		Me.btnNewMas.Size = New System.Drawing.Size(75, 23)
		Me.btnNewMas.TabIndex = 67
		Me.btnNewMas.Text = "nova"
		'
		'GCMas
		'
		Me.GCMas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TableLayoutPanel1.SetColumnSpan(Me.GCMas, 2)
		Me.GCMas.Location = New System.Drawing.Point(3, 411)
		Me.GCMas.MainView = Me.GVMas
		Me.GCMas.Name = "GCMas"
		Me.GCMas.Size = New System.Drawing.Size(543, 100)
		Me.GCMas.TabIndex = 66
		Me.GCMas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVMas})
		'
		'GVMas
		'
		Me.GVMas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_MasinaID, Me.col_NazivMas, Me.col_JMMas, Me.col_NormativMas})
		Me.GVMas.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GVMas.GridControl = Me.GCMas
		Me.GVMas.Name = "GVMas"
		Me.GVMas.OptionsBehavior.ReadOnly = True
		Me.GVMas.OptionsCustomization.AllowGroup = False
		Me.GVMas.OptionsFilter.AllowFilterEditor = False
		Me.GVMas.OptionsLayout.StoreAllOptions = True
		Me.GVMas.OptionsLayout.StoreAppearance = True
		Me.GVMas.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
		Me.GVMas.OptionsView.ShowGroupPanel = False
		Me.GVMas.OptionsView.ShowIndicator = False
		'
		'col_MasinaID
		'
		Me.col_MasinaID.FieldName = "MAS_ID"
		Me.col_MasinaID.Name = "col_MasinaID"
		Me.col_MasinaID.OptionsColumn.AllowEdit = False
		Me.col_MasinaID.OptionsColumn.AllowFocus = False
		Me.col_MasinaID.OptionsColumn.FixedWidth = True
		Me.col_MasinaID.Visible = True
		Me.col_MasinaID.VisibleIndex = 0
		Me.col_MasinaID.Width = 85
		'
		'col_NazivMas
		'
		Me.col_NazivMas.FieldName = "MAS_NAZIV"
		Me.col_NazivMas.Name = "col_NazivMas"
		Me.col_NazivMas.OptionsColumn.AllowEdit = False
		Me.col_NazivMas.OptionsColumn.AllowFocus = False
		Me.col_NazivMas.Visible = True
		Me.col_NazivMas.VisibleIndex = 1
		Me.col_NazivMas.Width = 323
		'
		'col_JMMas
		'
		Me.col_JMMas.FieldName = "MAS_JM"
		Me.col_JMMas.Name = "col_JMMas"
		Me.col_JMMas.OptionsColumn.AllowEdit = False
		Me.col_JMMas.OptionsColumn.AllowFocus = False
		Me.col_JMMas.Visible = True
		Me.col_JMMas.VisibleIndex = 2
		Me.col_JMMas.Width = 68
		'
		'col_NormativMas
		'
		Me.col_NormativMas.AppearanceCell.Options.UseTextOptions = True
		Me.col_NormativMas.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NormativMas.AppearanceHeader.Options.UseTextOptions = True
		Me.col_NormativMas.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_NormativMas.DisplayFormat.FormatString = "n3"
		Me.col_NormativMas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.col_NormativMas.FieldName = "NM_NORMATIV"
		Me.col_NormativMas.Name = "col_NormativMas"
		Me.col_NormativMas.OptionsColumn.AllowEdit = False
		Me.col_NormativMas.OptionsColumn.AllowFocus = False
		Me.col_NormativMas.Visible = True
		Me.col_NormativMas.VisibleIndex = 3
		Me.col_NormativMas.Width = 69
		'
		'TableLayoutPanel1
		'
		Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TableLayoutPanel1.ColumnCount = 2
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
		Me.TableLayoutPanel1.Controls.Add(Me.GCNorme, 0, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.btnModifyNorma, 1, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.btnNewNorma, 0, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.GCRad, 0, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.btnNewRad, 0, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.btnModifyMas, 1, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.btnModifyRad, 1, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.btnNewMas, 0, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.GCMaterijal, 0, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.GCMas, 0, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.btnNewMaterijal, 0, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.btnModifyMat, 1, 5)
		Me.TableLayoutPanel1.Location = New System.Drawing.Point(231, 14)
		Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
		Me.TableLayoutPanel1.RowCount = 8
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.TableLayoutPanel1.Size = New System.Drawing.Size(549, 545)
		Me.TableLayoutPanel1.TabIndex = 69
		'
		'BuildNormeForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(792, 566)
		Me.Controls.Add(Me.TableLayoutPanel1)
		Me.Controls.Add(Me.PNLMas)
		Me.Controls.Add(Me.PNLMat)
		Me.Controls.Add(Me.PNLRad)
		Me.Controls.Add(Me.PNLNorma)
		Me.Controls.Add(Me.btnIzlaz)
		Me.Controls.Add(Me.cboOpcije)
		Me.Controls.Add(Me.GCVrste)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.MinimumSize = New System.Drawing.Size(800, 600)
		Me.Name = "BuildNormeForm"
		Me.ShowIcon = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "BuildNormeForm"
		CType(Me.GCVrste, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GVVrste, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GCNorme, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GVNorme, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GCRad, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GVRad, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GCMaterijal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GVMaterijal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PNLNorma, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PNLNorma.ResumeLayout(False)
		Me.PNLNorma.PerformLayout()
		CType(Me.txtNormaJM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNormaOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNormaSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PNLRad, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PNLRad.ResumeLayout(False)
		Me.PNLRad.PerformLayout()
		CType(Me.txtNST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ceNS8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ceNS7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ceNS6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ceNS5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ceNS4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ceNS3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ceNS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.seRBR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtOpisRad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PNLMat, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PNLMat.ResumeLayout(False)
		Me.PNLMat.PerformLayout()
		CType(Me.ceNormativ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PNLMas, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PNLMas.ResumeLayout(False)
		Me.PNLMas.PerformLayout()
		CType(Me.ceNormativMas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtMas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GCMas, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GVMas, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TableLayoutPanel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
End Class
