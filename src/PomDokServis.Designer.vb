<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PomDokServis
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PomDokServis))
    Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
    Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
    Me.GCDnevni = New DevExpress.XtraGrid.GridControl()
    Me.GVDnevni = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
    Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
    Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
    Me.ceBrisiStavke = New DevExpress.XtraEditors.CheckEdit()
    Me.GCPom = New DevExpress.XtraGrid.GridControl()
    Me.GVPom = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colPZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.col2PARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPZ_NASLOV = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colCHK2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPZ_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colRMZ_DOK2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colRMZ_DATDOK2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colRMZ_VD2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.ceNoviDokumenti = New DevExpress.XtraEditors.CheckEdit()
    Me.cePoBarKodovima = New DevExpress.XtraEditors.CheckEdit()
    Me.cePotvrdjeno = New DevExpress.XtraEditors.CheckEdit()
    Me.cePrikaziRealizovane = New DevExpress.XtraEditors.CheckEdit()
    CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GCDnevni, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GVDnevni, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ceBrisiStavke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GCPom, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GVPom, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ceNoviDokumenti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cePoBarKodovima.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cePotvrdjeno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cePrikaziRealizovane.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'lblTIP
    '
    Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lblTIP.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
    Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.lblTIP.Appearance.ForeColor = System.Drawing.Color.White
    Me.lblTIP.Appearance.Options.UseBackColor = True
    Me.lblTIP.Appearance.Options.UseFont = True
    Me.lblTIP.Appearance.Options.UseForeColor = True
    Me.lblTIP.Appearance.Options.UseTextOptions = True
    Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblTIP.Location = New System.Drawing.Point(0, 0)
    Me.lblTIP.Name = "lblTIP"
    Me.lblTIP.Padding = New System.Windows.Forms.Padding(12, 6, 80, 0)
    Me.lblTIP.Size = New System.Drawing.Size(992, 61)
    Me.lblTIP.TabIndex = 0
    Me.lblTIP.Text = "lblTip"
    '
    'PictureEdit1
    '
    Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
    Me.PictureEdit1.Location = New System.Drawing.Point(929, 7)
    Me.PictureEdit1.Name = "PictureEdit1"
    Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
    Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
    Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
    Me.PictureEdit1.Properties.ShowMenu = False
    Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
    Me.PictureEdit1.Size = New System.Drawing.Size(48, 48)
    Me.PictureEdit1.TabIndex = 13
    '
    'GCDnevni
    '
    Me.GCDnevni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.GCDnevni.Location = New System.Drawing.Point(12, 67)
    Me.GCDnevni.MainView = Me.GVDnevni
    Me.GCDnevni.Name = "GCDnevni"
    Me.GCDnevni.Size = New System.Drawing.Size(451, 456)
    Me.GCDnevni.TabIndex = 1
    Me.GCDnevni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVDnevni})
    '
    'GVDnevni
    '
    Me.GVDnevni.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PARTNER, Me.colPARTNERNAZIV})
    Me.GVDnevni.GridControl = Me.GCDnevni
    Me.GVDnevni.Name = "GVDnevni"
    Me.GVDnevni.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
    Me.GVDnevni.OptionsNavigation.UseTabKey = False
    Me.GVDnevni.OptionsView.ShowAutoFilterRow = True
    Me.GVDnevni.OptionsView.ShowGroupPanel = False
    Me.GVDnevni.OptionsView.ShowIndicator = False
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
    Me.colRMZ_DOK.Width = 100
    '
    'colRMZ_DATDOK
    '
    Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
    Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
    Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
    Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
    Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
    Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
    Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
    Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colRMZ_DATDOK.Visible = True
    Me.colRMZ_DATDOK.VisibleIndex = 1
    Me.colRMZ_DATDOK.Width = 80
    '
    'colRMZ_PARTNER
    '
    Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
    Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
    Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
    Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
    Me.colRMZ_PARTNER.OptionsColumn.FixedWidth = True
    Me.colRMZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colRMZ_PARTNER.Visible = True
    Me.colRMZ_PARTNER.VisibleIndex = 2
    Me.colRMZ_PARTNER.Width = 80
    '
    'colPARTNERNAZIV
    '
    Me.colPARTNERNAZIV.FieldName = "PARTNERNAZIV"
    Me.colPARTNERNAZIV.Name = "colPARTNERNAZIV"
    Me.colPARTNERNAZIV.OptionsColumn.AllowEdit = False
    Me.colPARTNERNAZIV.OptionsColumn.AllowFocus = False
    Me.colPARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colPARTNERNAZIV.Visible = True
    Me.colPARTNERNAZIV.VisibleIndex = 3
    Me.colPARTNERNAZIV.Width = 148
    '
    'btnCancel
    '
    Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnCancel.Location = New System.Drawing.Point(12, 556)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(98, 34)
    Me.btnCancel.TabIndex = 9
    Me.btnCancel.Text = "btnCancel"
    '
    'btnSave
    '
    Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnSave.Location = New System.Drawing.Point(874, 556)
    Me.btnSave.Name = "btnSave"
    Me.btnSave.Size = New System.Drawing.Size(98, 34)
    Me.btnSave.TabIndex = 8
    Me.btnSave.Text = "btnSave"
    '
    'cboOpcije
    '
    Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cboOpcije.EnterMoveNextControl = True
    Me.cboOpcije.Location = New System.Drawing.Point(900, 37)
    Me.cboOpcije.Name = "cboOpcije"
    Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
    Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
    Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
    Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cboOpcije.Properties.DropDownRows = 2
    Me.cboOpcije.Properties.NullText = ""
    Me.cboOpcije.Properties.ShowFooter = False
    Me.cboOpcije.Properties.ShowHeader = False
    Me.cboOpcije.Properties.ShowLines = False
    Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
    Me.cboOpcije.TabIndex = 10
    '
    'ceBrisiStavke
    '
    Me.ceBrisiStavke.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.ceBrisiStavke.Location = New System.Drawing.Point(467, 529)
    Me.ceBrisiStavke.Name = "ceBrisiStavke"
    Me.ceBrisiStavke.Properties.Caption = "ceBrisiStavke"
    Me.ceBrisiStavke.Size = New System.Drawing.Size(178, 20)
    Me.ceBrisiStavke.TabIndex = 4
    '
    'GCPom
    '
    Me.GCPom.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GCPom.Location = New System.Drawing.Point(469, 67)
    Me.GCPom.MainView = Me.GVPom
    Me.GCPom.Name = "GCPom"
    Me.GCPom.Size = New System.Drawing.Size(503, 456)
    Me.GCPom.TabIndex = 2
    Me.GCPom.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPom})
    '
    'GVPom
    '
    Me.GVPom.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPZ_ID, Me.colPZ_DOK, Me.colPZ_DATDOK, Me.colPZ_PARTNER, Me.col2PARTNERNAZIV, Me.colPZ_NASLOV, Me.colCHK2, Me.colPZ_STATUS, Me.colRMZ_DOK2, Me.colRMZ_DATDOK2, Me.colRMZ_VD2})
    Me.GVPom.GridControl = Me.GCPom
    Me.GVPom.Name = "GVPom"
    Me.GVPom.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
    Me.GVPom.OptionsNavigation.UseTabKey = False
    Me.GVPom.OptionsSelection.MultiSelect = True
    Me.GVPom.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
    Me.GVPom.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[True]
    Me.GVPom.OptionsView.ShowAutoFilterRow = True
    Me.GVPom.OptionsView.ShowGroupPanel = False
    Me.GVPom.OptionsView.ShowIndicator = False
    '
    'colPZ_ID
    '
    Me.colPZ_ID.FieldName = "PZ_ID"
    Me.colPZ_ID.Name = "colPZ_ID"
    Me.colPZ_ID.OptionsColumn.AllowEdit = False
    Me.colPZ_ID.OptionsColumn.AllowFocus = False
    Me.colPZ_ID.OptionsColumn.ShowInCustomizationForm = False
    '
    'colPZ_DOK
    '
    Me.colPZ_DOK.FieldName = "PZ_DOK"
    Me.colPZ_DOK.Name = "colPZ_DOK"
    Me.colPZ_DOK.OptionsColumn.AllowEdit = False
    Me.colPZ_DOK.OptionsColumn.AllowFocus = False
    Me.colPZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colPZ_DOK.Visible = True
    Me.colPZ_DOK.VisibleIndex = 1
    '
    'colPZ_DATDOK
    '
    Me.colPZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
    Me.colPZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colPZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
    Me.colPZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colPZ_DATDOK.DisplayFormat.FormatString = "d"
    Me.colPZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.colPZ_DATDOK.FieldName = "PZ_DATDOK"
    Me.colPZ_DATDOK.Name = "colPZ_DATDOK"
    Me.colPZ_DATDOK.OptionsColumn.AllowEdit = False
    Me.colPZ_DATDOK.OptionsColumn.AllowFocus = False
    Me.colPZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colPZ_DATDOK.Visible = True
    Me.colPZ_DATDOK.VisibleIndex = 2
    Me.colPZ_DATDOK.Width = 60
    '
    'colPZ_PARTNER
    '
    Me.colPZ_PARTNER.FieldName = "PZ_PARTNER"
    Me.colPZ_PARTNER.Name = "colPZ_PARTNER"
    Me.colPZ_PARTNER.OptionsColumn.AllowEdit = False
    Me.colPZ_PARTNER.OptionsColumn.AllowFocus = False
    Me.colPZ_PARTNER.OptionsColumn.FixedWidth = True
    Me.colPZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colPZ_PARTNER.Visible = True
    Me.colPZ_PARTNER.VisibleIndex = 3
    Me.colPZ_PARTNER.Width = 80
    '
    'col2PARTNERNAZIV
    '
    Me.col2PARTNERNAZIV.FieldName = "PARTNERNAZIV"
    Me.col2PARTNERNAZIV.Name = "col2PARTNERNAZIV"
    Me.col2PARTNERNAZIV.OptionsColumn.AllowEdit = False
    Me.col2PARTNERNAZIV.OptionsColumn.AllowFocus = False
    Me.col2PARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.col2PARTNERNAZIV.Visible = True
    Me.col2PARTNERNAZIV.VisibleIndex = 4
    Me.col2PARTNERNAZIV.Width = 87
    '
    'colPZ_NASLOV
    '
    Me.colPZ_NASLOV.FieldName = "PZ_NASLOV"
    Me.colPZ_NASLOV.Name = "colPZ_NASLOV"
    Me.colPZ_NASLOV.OptionsColumn.AllowEdit = False
    Me.colPZ_NASLOV.OptionsColumn.AllowFocus = False
    Me.colPZ_NASLOV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colPZ_NASLOV.Visible = True
    Me.colPZ_NASLOV.VisibleIndex = 5
    Me.colPZ_NASLOV.Width = 94
    '
    'colCHK2
    '
    Me.colCHK2.Caption = " "
    Me.colCHK2.FieldName = "CHK2"
    Me.colCHK2.Name = "colCHK2"
    Me.colCHK2.OptionsColumn.FixedWidth = True
    Me.colCHK2.OptionsFilter.AllowAutoFilter = False
    Me.colCHK2.OptionsFilter.AllowFilter = False
    Me.colCHK2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colCHK2.Visible = True
    Me.colCHK2.VisibleIndex = 6
    Me.colCHK2.Width = 30
    '
    'colPZ_STATUS
    '
    Me.colPZ_STATUS.AppearanceCell.Options.UseTextOptions = True
    Me.colPZ_STATUS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colPZ_STATUS.FieldName = "PZ_STATUS"
    Me.colPZ_STATUS.Name = "colPZ_STATUS"
    Me.colPZ_STATUS.OptionsColumn.AllowEdit = False
    Me.colPZ_STATUS.OptionsColumn.AllowFocus = False
    Me.colPZ_STATUS.OptionsColumn.FixedWidth = True
    Me.colPZ_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colPZ_STATUS.Visible = True
    Me.colPZ_STATUS.VisibleIndex = 7
    Me.colPZ_STATUS.Width = 50
    '
    'colRMZ_DOK2
    '
    Me.colRMZ_DOK2.FieldName = "RMZ_DOK"
    Me.colRMZ_DOK2.Name = "colRMZ_DOK2"
    Me.colRMZ_DOK2.OptionsColumn.AllowEdit = False
    Me.colRMZ_DOK2.OptionsColumn.AllowFocus = False
    Me.colRMZ_DOK2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colRMZ_DOK2.Visible = True
    Me.colRMZ_DOK2.VisibleIndex = 8
    '
    'colRMZ_DATDOK2
    '
    Me.colRMZ_DATDOK2.DisplayFormat.FormatString = "d"
    Me.colRMZ_DATDOK2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.colRMZ_DATDOK2.FieldName = "RMZ_DATDOK"
    Me.colRMZ_DATDOK2.Name = "colRMZ_DATDOK2"
    Me.colRMZ_DATDOK2.OptionsColumn.AllowEdit = False
    Me.colRMZ_DATDOK2.OptionsColumn.AllowFocus = False
    Me.colRMZ_DATDOK2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colRMZ_DATDOK2.Visible = True
    Me.colRMZ_DATDOK2.VisibleIndex = 9
    '
    'colRMZ_VD2
    '
    Me.colRMZ_VD2.FieldName = "RMZ_VD"
    Me.colRMZ_VD2.Name = "colRMZ_VD2"
    Me.colRMZ_VD2.OptionsColumn.AllowEdit = False
    Me.colRMZ_VD2.OptionsColumn.AllowFocus = False
    Me.colRMZ_VD2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colRMZ_VD2.Visible = True
    Me.colRMZ_VD2.VisibleIndex = 10
    '
    'ceNoviDokumenti
    '
    Me.ceNoviDokumenti.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.ceNoviDokumenti.Location = New System.Drawing.Point(12, 529)
    Me.ceNoviDokumenti.Name = "ceNoviDokumenti"
    Me.ceNoviDokumenti.Properties.Caption = "ceNoviDokumenti"
    Me.ceNoviDokumenti.Size = New System.Drawing.Size(228, 20)
    Me.ceNoviDokumenti.TabIndex = 3
    Me.ceNoviDokumenti.Visible = False
    '
    'cePoBarKodovima
    '
    Me.cePoBarKodovima.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.cePoBarKodovima.Location = New System.Drawing.Point(651, 529)
    Me.cePoBarKodovima.Name = "cePoBarKodovima"
    Me.cePoBarKodovima.Properties.Caption = "cePoBarKodovima"
    Me.cePoBarKodovima.Size = New System.Drawing.Size(228, 20)
    Me.cePoBarKodovima.TabIndex = 5
    '
    'cePotvrdjeno
    '
    Me.cePotvrdjeno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.cePotvrdjeno.Location = New System.Drawing.Point(467, 554)
    Me.cePotvrdjeno.Name = "cePotvrdjeno"
    Me.cePotvrdjeno.Properties.Caption = "cePotvrdjeno"
    Me.cePotvrdjeno.Size = New System.Drawing.Size(178, 20)
    Me.cePotvrdjeno.TabIndex = 6
    Me.cePotvrdjeno.Visible = False
    '
    'cePrikaziRealizovane
    '
    Me.cePrikaziRealizovane.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.cePrikaziRealizovane.Location = New System.Drawing.Point(651, 554)
    Me.cePrikaziRealizovane.Name = "cePrikaziRealizovane"
    Me.cePrikaziRealizovane.Properties.Caption = "cePrikaziRealizovane"
    Me.cePrikaziRealizovane.Size = New System.Drawing.Size(178, 20)
    Me.cePrikaziRealizovane.TabIndex = 7
    '
    'PomDokServis
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.btnCancel
    Me.ClientSize = New System.Drawing.Size(984, 602)
    Me.Controls.Add(Me.cePrikaziRealizovane)
    Me.Controls.Add(Me.cePotvrdjeno)
    Me.Controls.Add(Me.cePoBarKodovima)
    Me.Controls.Add(Me.ceNoviDokumenti)
    Me.Controls.Add(Me.GCPom)
    Me.Controls.Add(Me.ceBrisiStavke)
    Me.Controls.Add(Me.cboOpcije)
    Me.Controls.Add(Me.btnSave)
    Me.Controls.Add(Me.btnCancel)
    Me.Controls.Add(Me.GCDnevni)
    Me.Controls.Add(Me.PictureEdit1)
    Me.Controls.Add(Me.lblTIP)
    Me.IconOptions.ShowIcon = False
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.MinimumSize = New System.Drawing.Size(986, 634)
    Me.Name = "PomDokServis"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "PomDokServis"
    CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GCDnevni, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GVDnevni, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ceBrisiStavke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GCPom, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GVPom, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ceNoviDokumenti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cePoBarKodovima.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cePotvrdjeno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cePrikaziRealizovane.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
  Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
  Friend WithEvents GCDnevni As DevExpress.XtraGrid.GridControl
  Friend WithEvents GVDnevni As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colRMZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPARTNERNAZIV As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
  Friend WithEvents ceBrisiStavke As DevExpress.XtraEditors.CheckEdit
  Friend WithEvents GCPom As DevExpress.XtraGrid.GridControl
  Friend WithEvents GVPom As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colPZ_ID As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents col2PARTNERNAZIV As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPZ_NASLOV As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents ceNoviDokumenti As DevExpress.XtraEditors.CheckEdit
  Friend WithEvents colCHK2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents cePoBarKodovima As DevExpress.XtraEditors.CheckEdit
  Friend WithEvents cePotvrdjeno As DevExpress.XtraEditors.CheckEdit
  Friend WithEvents colPZ_STATUS As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colRMZ_DOK2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colRMZ_DATDOK2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colRMZ_VD2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents cePrikaziRealizovane As DevExpress.XtraEditors.CheckEdit
End Class
