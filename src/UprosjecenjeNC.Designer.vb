<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UprosjecenjeNC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UprosjecenjeNC))
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_AzurirajVPC = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_AzurirajVPC_Svim = New System.Windows.Forms.ToolStripMenuItem()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSklad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatDok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSifra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUlaz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIzlaz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarza = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPopustPos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNovaNC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStaID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colulnc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcinc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colknnc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgnc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.GCCTree = New DevExpress.XtraGrid.GridControl()
        Me.GViewTree = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.collGKM_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collGKM_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collGKM_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbSviNalozi = New DevExpress.XtraEditors.CheckEdit()
        Me.cbSveStavke = New DevExpress.XtraEditors.CheckEdit()
        Me.cmdCalc = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.cmdTekuce = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.rbNC = New DevExpress.XtraEditors.RadioGroup()
        Me.ceBezPrint = New DevExpress.XtraEditors.CheckEdit()
        Me.cbTop = New DevExpress.XtraEditors.CheckEdit()
        Me.cbAzuzirajVPC = New DevExpress.XtraEditors.CheckEdit()
        Me.cbAzurirajNC = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCCTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSviNalozi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSveStavke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBezPrint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAzuzirajVPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAzurirajNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.ContextMenuStrip = Me.cm
        Me.GControl.Location = New System.Drawing.Point(208, 78)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(839, 509)
        Me.GControl.TabIndex = 1
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_AzurirajVPC, Me.cm_AzurirajVPC_Svim})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(217, 48)
        '
        'cm_AzurirajVPC
        '
        Me.cm_AzurirajVPC.Name = "cm_AzurirajVPC"
        Me.cm_AzurirajVPC.Size = New System.Drawing.Size(216, 22)
        Me.cm_AzurirajVPC.Text = "Ažuriraj VPC"
        '
        'cm_AzurirajVPC_Svim
        '
        Me.cm_AzurirajVPC_Svim.Name = "cm_AzurirajVPC_Svim"
        Me.cm_AzurirajVPC_Svim.Size = New System.Drawing.Size(216, 22)
        Me.cm_AzurirajVPC_Svim.Text = "Ažuriraj VPC svim artiklima"
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSklad, Me.colVD, Me.colDok, Me.colDatDok, Me.colSifra, Me.colNaziv, Me.colUlaz, Me.colIzlaz, Me.colNC, Me.colMarza, Me.colVPC, Me.colPopustPos, Me.colNovaNC, Me.colStaID, Me.colulnc, Me.colcinc, Me.colknnc, Me.colgnc})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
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
        'colVD
        '
        Me.colVD.Caption = "vd"
        Me.colVD.FieldName = "VDNAZIV"
        Me.colVD.Name = "colVD"
        Me.colVD.OptionsColumn.AllowEdit = False
        Me.colVD.OptionsColumn.AllowFocus = False
        Me.colVD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVD.Visible = True
        Me.colVD.VisibleIndex = 1
        Me.colVD.Width = 120
        '
        'colDok
        '
        Me.colDok.Caption = "dok"
        Me.colDok.FieldName = "RMZ_DOK"
        Me.colDok.Name = "colDok"
        Me.colDok.OptionsColumn.AllowEdit = False
        Me.colDok.OptionsColumn.AllowFocus = False
        Me.colDok.Visible = True
        Me.colDok.VisibleIndex = 2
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
        Me.colDatDok.VisibleIndex = 3
        Me.colDatDok.Width = 42
        '
        'colSifra
        '
        Me.colSifra.Caption = "sifra"
        Me.colSifra.FieldName = "RMS_SIFRA"
        Me.colSifra.Name = "colSifra"
        Me.colSifra.OptionsColumn.AllowEdit = False
        Me.colSifra.OptionsColumn.AllowFocus = False
        Me.colSifra.Visible = True
        Me.colSifra.VisibleIndex = 4
        Me.colSifra.Width = 42
        '
        'colNaziv
        '
        Me.colNaziv.Caption = "naziv"
        Me.colNaziv.DisplayFormat.FormatString = "n2"
        Me.colNaziv.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNaziv.FieldName = "ART_NAZIV"
        Me.colNaziv.Name = "colNaziv"
        Me.colNaziv.OptionsColumn.AllowEdit = False
        Me.colNaziv.OptionsColumn.AllowFocus = False
        Me.colNaziv.Visible = True
        Me.colNaziv.VisibleIndex = 5
        Me.colNaziv.Width = 120
        '
        'colUlaz
        '
        Me.colUlaz.AppearanceHeader.Options.UseTextOptions = True
        Me.colUlaz.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUlaz.Caption = "colulaz"
        Me.colUlaz.DisplayFormat.FormatString = "n2"
        Me.colUlaz.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUlaz.FieldName = "RMS_ULAZ"
        Me.colUlaz.Name = "colUlaz"
        Me.colUlaz.OptionsColumn.AllowEdit = False
        Me.colUlaz.OptionsColumn.AllowFocus = False
        Me.colUlaz.Visible = True
        Me.colUlaz.VisibleIndex = 6
        Me.colUlaz.Width = 47
        '
        'colIzlaz
        '
        Me.colIzlaz.AppearanceHeader.Options.UseTextOptions = True
        Me.colIzlaz.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIzlaz.Caption = "izlaz"
        Me.colIzlaz.DisplayFormat.FormatString = "n2"
        Me.colIzlaz.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIzlaz.FieldName = "RMS_IZLAZ"
        Me.colIzlaz.Name = "colIzlaz"
        Me.colIzlaz.OptionsColumn.AllowEdit = False
        Me.colIzlaz.OptionsColumn.AllowFocus = False
        Me.colIzlaz.Visible = True
        Me.colIzlaz.VisibleIndex = 7
        Me.colIzlaz.Width = 47
        '
        'colNC
        '
        Me.colNC.AppearanceHeader.Options.UseTextOptions = True
        Me.colNC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNC.Caption = "nc"
        Me.colNC.DisplayFormat.FormatString = "n2"
        Me.colNC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNC.FieldName = "RMS_NC"
        Me.colNC.Name = "colNC"
        Me.colNC.OptionsColumn.AllowEdit = False
        Me.colNC.OptionsColumn.AllowFocus = False
        Me.colNC.Visible = True
        Me.colNC.VisibleIndex = 8
        Me.colNC.Width = 47
        '
        'colMarza
        '
        Me.colMarza.AppearanceHeader.Options.UseTextOptions = True
        Me.colMarza.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMarza.Caption = "marza"
        Me.colMarza.DisplayFormat.FormatString = "n2"
        Me.colMarza.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMarza.FieldName = "RMS_MARZA"
        Me.colMarza.Name = "colMarza"
        Me.colMarza.OptionsColumn.AllowEdit = False
        Me.colMarza.OptionsColumn.AllowFocus = False
        Me.colMarza.Visible = True
        Me.colMarza.VisibleIndex = 9
        Me.colMarza.Width = 47
        '
        'colVPC
        '
        Me.colVPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colVPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPC.Caption = "vpc"
        Me.colVPC.DisplayFormat.FormatString = "n2"
        Me.colVPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPC.FieldName = "RMS_VPC"
        Me.colVPC.Name = "colVPC"
        Me.colVPC.OptionsColumn.AllowEdit = False
        Me.colVPC.OptionsColumn.AllowFocus = False
        Me.colVPC.Visible = True
        Me.colVPC.VisibleIndex = 10
        Me.colVPC.Width = 47
        '
        'colPopustPos
        '
        Me.colPopustPos.AppearanceCell.Options.UseTextOptions = True
        Me.colPopustPos.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPopustPos.AppearanceHeader.Options.UseTextOptions = True
        Me.colPopustPos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPopustPos.Caption = "popustPos"
        Me.colPopustPos.DisplayFormat.FormatString = "n2"
        Me.colPopustPos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPopustPos.FieldName = "RMS_POPUSTPOS"
        Me.colPopustPos.Name = "colPopustPos"
        Me.colPopustPos.OptionsColumn.AllowEdit = False
        Me.colPopustPos.OptionsColumn.AllowFocus = False
        Me.colPopustPos.Visible = True
        Me.colPopustPos.VisibleIndex = 11
        Me.colPopustPos.Width = 47
        '
        'colNovaNC
        '
        Me.colNovaNC.AppearanceHeader.Options.UseTextOptions = True
        Me.colNovaNC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNovaNC.Caption = "novaNC"
        Me.colNovaNC.DisplayFormat.FormatString = "n2"
        Me.colNovaNC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNovaNC.FieldName = "NOVA_NC"
        Me.colNovaNC.Name = "colNovaNC"
        Me.colNovaNC.Visible = True
        Me.colNovaNC.VisibleIndex = 12
        Me.colNovaNC.Width = 47
        '
        'colStaID
        '
        Me.colStaID.AppearanceCell.Options.UseTextOptions = True
        Me.colStaID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colStaID.Caption = "STAID"
        Me.colStaID.FieldName = "RMS_ID"
        Me.colStaID.Name = "colStaID"
        '
        'colulnc
        '
        Me.colulnc.AppearanceCell.Options.UseTextOptions = True
        Me.colulnc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colulnc.AppearanceHeader.Options.UseTextOptions = True
        Me.colulnc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colulnc.Caption = "ul nc"
        Me.colulnc.DisplayFormat.FormatString = "n6"
        Me.colulnc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colulnc.FieldName = "ulnc"
        Me.colulnc.Name = "colulnc"
        Me.colulnc.OptionsColumn.AllowEdit = False
        Me.colulnc.OptionsColumn.AllowFocus = False
        '
        'colcinc
        '
        Me.colcinc.AppearanceCell.Options.UseTextOptions = True
        Me.colcinc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colcinc.AppearanceHeader.Options.UseTextOptions = True
        Me.colcinc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colcinc.Caption = "ci nc"
        Me.colcinc.DisplayFormat.FormatString = "n6"
        Me.colcinc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcinc.FieldName = "cinc"
        Me.colcinc.Name = "colcinc"
        Me.colcinc.OptionsColumn.AllowEdit = False
        Me.colcinc.OptionsColumn.AllowFocus = False
        '
        'colknnc
        '
        Me.colknnc.AppearanceCell.Options.UseTextOptions = True
        Me.colknnc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colknnc.AppearanceHeader.Options.UseTextOptions = True
        Me.colknnc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colknnc.Caption = "knj nc"
        Me.colknnc.DisplayFormat.FormatString = "n6"
        Me.colknnc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colknnc.FieldName = "knnc"
        Me.colknnc.Name = "colknnc"
        Me.colknnc.OptionsColumn.AllowEdit = False
        Me.colknnc.OptionsColumn.AllowFocus = False
        '
        'colgnc
        '
        Me.colgnc.AppearanceCell.Options.UseTextOptions = True
        Me.colgnc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colgnc.AppearanceHeader.Options.UseTextOptions = True
        Me.colgnc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colgnc.Caption = "gnc"
        Me.colgnc.DisplayFormat.FormatString = "n6"
        Me.colgnc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colgnc.FieldName = "gnc"
        Me.colgnc.Name = "colgnc"
        Me.colgnc.OptionsColumn.AllowEdit = False
        Me.colgnc.OptionsColumn.AllowFocus = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 660)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 6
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
        Me.btnSave.Location = New System.Drawing.Point(951, 641)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 51)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "snimi"
        '
        'GCCTree
        '
        Me.GCCTree.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCCTree.Location = New System.Drawing.Point(12, 78)
        Me.GCCTree.MainView = Me.GViewTree
        Me.GCCTree.Name = "GCCTree"
        Me.GCCTree.Size = New System.Drawing.Size(190, 556)
        Me.GCCTree.TabIndex = 8
        Me.GCCTree.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewTree})
        '
        'GViewTree
        '
        Me.GViewTree.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.collGKM_VN, Me.collGKM_NALOG, Me.collGKM_DATNALOG})
        Me.GViewTree.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewTree.GridControl = Me.GCCTree
        Me.GViewTree.Name = "GViewTree"
        Me.GViewTree.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.False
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
        Me.collGKM_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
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
        Me.collGKM_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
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
        Me.collGKM_DATNALOG.FieldName = "RMZ_DATNALOG"
        Me.collGKM_DATNALOG.Name = "collGKM_DATNALOG"
        Me.collGKM_DATNALOG.OptionsColumn.AllowEdit = False
        Me.collGKM_DATNALOG.OptionsColumn.AllowFocus = False
        Me.collGKM_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.collGKM_DATNALOG.Visible = True
        Me.collGKM_DATNALOG.VisibleIndex = 2
        Me.collGKM_DATNALOG.Width = 96
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(1024, 5)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.cboOpcije.Properties.DropDownRows = 3
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 9
        '
        'cbSviNalozi
        '
        Me.cbSviNalozi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbSviNalozi.Location = New System.Drawing.Point(12, 635)
        Me.cbSviNalozi.Name = "cbSviNalozi"
        Me.cbSviNalozi.Properties.Caption = "cbSviNalozi"
        Me.cbSviNalozi.Size = New System.Drawing.Size(96, 20)
        Me.cbSviNalozi.TabIndex = 10
        '
        'cbSveStavke
        '
        Me.cbSveStavke.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbSveStavke.Location = New System.Drawing.Point(114, 659)
        Me.cbSveStavke.Name = "cbSveStavke"
        Me.cbSveStavke.Properties.Caption = "cbSveStavke"
        Me.cbSveStavke.Size = New System.Drawing.Size(87, 20)
        Me.cbSveStavke.TabIndex = 11
        '
        'cmdCalc
        '
        Me.cmdCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCalc.Appearance.Options.UseTextOptions = True
        Me.cmdCalc.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdCalc.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCalc.Location = New System.Drawing.Point(849, 668)
        Me.cmdCalc.Name = "cmdCalc"
        Me.cmdCalc.Size = New System.Drawing.Size(96, 24)
        Me.cmdCalc.TabIndex = 12
        Me.cmdCalc.Text = "Calc"
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.lblTotal.Appearance.Options.UseFont = True
        Me.lblTotal.Appearance.Options.UseTextOptions = True
        Me.lblTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblTotal.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTotal.Location = New System.Drawing.Point(320, 641)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(523, 51)
        Me.lblTotal.TabIndex = 13
        Me.lblTotal.Text = "lblTotal"
        '
        'cmdTekuce
        '
        Me.cmdTekuce.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdTekuce.Appearance.Options.UseTextOptions = True
        Me.cmdTekuce.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdTekuce.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdTekuce.Location = New System.Drawing.Point(849, 641)
        Me.cmdTekuce.Name = "cmdTekuce"
        Me.cmdTekuce.Size = New System.Drawing.Size(96, 24)
        Me.cmdTekuce.TabIndex = 14
        Me.cmdTekuce.Text = "Tekuće NC"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(957, 7)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 26
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTIP.Appearance.Options.UseBackColor = True
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseForeColor = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(1047, 78)
        Me.lblTIP.TabIndex = 25
        Me.lblTIP.Text = "lbltip"
        '
        'rbNC
        '
        Me.rbNC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbNC.EditValue = CType(0, Short)
        Me.rbNC.Location = New System.Drawing.Point(208, 590)
        Me.rbNC.Name = "rbNC"
        Me.rbNC.Properties.Columns = 5
        Me.rbNC.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "nule"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "cjenovik"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "ulazna"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "knjigovodstvena"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "globalna")})
        Me.rbNC.Size = New System.Drawing.Size(839, 44)
        Me.rbNC.TabIndex = 27
        '
        'ceBezPrint
        '
        Me.ceBezPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceBezPrint.Location = New System.Drawing.Point(114, 683)
        Me.ceBezPrint.Name = "ceBezPrint"
        Me.ceBezPrint.Properties.Caption = "Bez Print"
        Me.ceBezPrint.Size = New System.Drawing.Size(87, 20)
        Me.ceBezPrint.TabIndex = 28
        '
        'cbTop
        '
        Me.cbTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbTop.Location = New System.Drawing.Point(114, 635)
        Me.cbTop.Name = "cbTop"
        Me.cbTop.Properties.Caption = "Top"
        Me.cbTop.Size = New System.Drawing.Size(96, 20)
        Me.cbTop.TabIndex = 29
        '
        'cbAzuzirajVPC
        '
        Me.cbAzuzirajVPC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbAzuzirajVPC.Location = New System.Drawing.Point(227, 640)
        Me.cbAzuzirajVPC.Name = "cbAzuzirajVPC"
        Me.cbAzuzirajVPC.Properties.Caption = "Ažuriraj VPC"
        Me.cbAzuzirajVPC.Size = New System.Drawing.Size(87, 20)
        Me.cbAzuzirajVPC.TabIndex = 30
        '
        'cbAzurirajNC
        '
        Me.cbAzurirajNC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbAzurirajNC.EditValue = True
        Me.cbAzurirajNC.Location = New System.Drawing.Point(227, 665)
        Me.cbAzurirajNC.Name = "cbAzurirajNC"
        Me.cbAzurirajNC.Properties.Caption = "Ažuriraj NC"
        Me.cbAzurirajNC.Size = New System.Drawing.Size(87, 20)
        Me.cbAzurirajNC.TabIndex = 31
        '
        'UprosjecenjeNC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1059, 702)
        Me.Controls.Add(Me.cbAzurirajNC)
        Me.Controls.Add(Me.cbAzuzirajVPC)
        Me.Controls.Add(Me.cbTop)
        Me.Controls.Add(Me.ceBezPrint)
        Me.Controls.Add(Me.rbNC)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.cmdTekuce)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.cmdCalc)
        Me.Controls.Add(Me.cbSveStavke)
        Me.Controls.Add(Me.cbSviNalozi)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.GCCTree)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.lblTIP)
        Me.IconOptions.Icon = CType(resources.GetObject("UprosjecenjeNC.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(980, 540)
        Me.Name = "UprosjecenjeNC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UprosjecenjeNC"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCCTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSviNalozi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSveStavke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBezPrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAzuzirajVPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAzurirajNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSklad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatDok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colSifra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUlaz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIzlaz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMarza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNovaNC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCCTree As DevExpress.XtraGrid.GridControl
    Friend WithEvents GViewTree As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents collGKM_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collGKM_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collGKM_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colStaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPopustPos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbSviNalozi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbSveStavke As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmdCalc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdTekuce As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rbNC As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents colulnc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcinc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colknnc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgnc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceBezPrint As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbTop As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbAzuzirajVPC As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbAzurirajNC As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm_AzurirajVPC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_AzurirajVPC_Svim As System.Windows.Forms.ToolStripMenuItem
End Class
