<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKImportSyvoza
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
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.lbldatoteka = New DevExpress.XtraEditors.LabelControl()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_newShema = New System.Windows.Forms.ToolStripMenuItem()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDATOTEKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVENDOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRACUN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOSNOVICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRAVILO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColPRAVILO_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FBD = New System.Windows.Forms.FolderBrowserDialog()
        Me.lblPath = New DevExpress.XtraEditors.LabelControl()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.GCNalog = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumNaloga = New DevExpress.XtraEditors.DateEdit()
        Me.lblBrojNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojNaloga = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatumNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.GCSingle = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtComment = New DevExpress.XtraEditors.TextEdit()
        Me.lblPravilo = New DevExpress.XtraEditors.LabelControl()
        Me.cboPravilo = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblPDV = New DevExpress.XtraEditors.LabelControl()
        Me.lblOsnovica = New DevExpress.XtraEditors.LabelControl()
        Me.lblIznos = New DevExpress.XtraEditors.LabelControl()
        Me.cePDV = New DevExpress.XtraEditors.CalcEdit()
        Me.ceOsnovica = New DevExpress.XtraEditors.CalcEdit()
        Me.lblDospjece = New DevExpress.XtraEditors.LabelControl()
        Me.deDPO = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.ceIZNOS = New DevExpress.XtraEditors.CalcEdit()
        Me.lblRacun = New DevExpress.XtraEditors.LabelControl()
        Me.lblVendor = New DevExpress.XtraEditors.LabelControl()
        Me.txtRacun = New DevExpress.XtraEditors.TextEdit()
        Me.txtVendor = New DevExpress.XtraEditors.TextEdit()
        Me.txtDatoteka = New DevExpress.XtraEditors.TextEdit()
        Me.lblXMLDatoteka = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiSta = New DevExpress.XtraEditors.SimpleButton()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCNalog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCNalog.SuspendLayout()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSingle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCSingle.SuspendLayout()
        CType(Me.txtComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPravilo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOsnovica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIZNOS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRacun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVendor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBrowse
        '
        Me.btnBrowse.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrowse.Location = New System.Drawing.Point(66, 12)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(59, 21)
        Me.btnBrowse.TabIndex = 105
        Me.btnBrowse.Text = "..."
        '
        'lbldatoteka
        '
        Me.lbldatoteka.Location = New System.Drawing.Point(17, 16)
        Me.lbldatoteka.Name = "lbldatoteka"
        Me.lbldatoteka.Size = New System.Drawing.Size(34, 13)
        Me.lbldatoteka.TabIndex = 104
        Me.lbldatoteka.Text = "Folder:"
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GControl.ContextMenuStrip = Me.cm
        Me.GControl.Location = New System.Drawing.Point(17, 51)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(1098, 390)
        Me.GControl.TabIndex = 106
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_Copy, Me.cm_newShema})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(155, 48)
        '
        'cm_Copy
        '
        Me.cm_Copy.Name = "cm_Copy"
        Me.cm_Copy.Size = New System.Drawing.Size(154, 22)
        Me.cm_Copy.Text = "Copy"
        '
        'cm_newShema
        '
        Me.cm_newShema.Name = "cm_newShema"
        Me.cm_newShema.Size = New System.Drawing.Size(154, 22)
        Me.cm_newShema.Text = "cm_newShema"
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDATOTEKA, Me.colVENDOR, Me.colRACUN, Me.colDATUM, Me.colDPO, Me.colIZNOS, Me.colOSNOVICA, Me.colPDV, Me.colPRAVILO, Me.ColPRAVILO_ID, Me.colNAPOMENA})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colDATOTEKA
        '
        Me.colDATOTEKA.Caption = "XML Datoteka"
        Me.colDATOTEKA.FieldName = "DATOTEKA"
        Me.colDATOTEKA.Name = "colDATOTEKA"
        Me.colDATOTEKA.OptionsColumn.AllowEdit = False
        Me.colDATOTEKA.OptionsColumn.AllowFocus = False
        Me.colDATOTEKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDATOTEKA.Visible = True
        Me.colDATOTEKA.VisibleIndex = 1
        Me.colDATOTEKA.Width = 177
        '
        'colVENDOR
        '
        Me.colVENDOR.Caption = "Vendor"
        Me.colVENDOR.FieldName = "VENDOR"
        Me.colVENDOR.Name = "colVENDOR"
        Me.colVENDOR.OptionsColumn.AllowEdit = False
        Me.colVENDOR.OptionsColumn.AllowFocus = False
        Me.colVENDOR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVENDOR.Visible = True
        Me.colVENDOR.VisibleIndex = 2
        Me.colVENDOR.Width = 165
        '
        'colRACUN
        '
        Me.colRACUN.Caption = "Račun"
        Me.colRACUN.FieldName = "RACUN"
        Me.colRACUN.Name = "colRACUN"
        Me.colRACUN.OptionsColumn.AllowEdit = False
        Me.colRACUN.OptionsColumn.AllowFocus = False
        Me.colRACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRACUN.Visible = True
        Me.colRACUN.VisibleIndex = 3
        Me.colRACUN.Width = 107
        '
        'colDATUM
        '
        Me.colDATUM.Caption = "Datum"
        Me.colDATUM.DisplayFormat.FormatString = "d"
        Me.colDATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATUM.FieldName = "DATUM"
        Me.colDATUM.Name = "colDATUM"
        Me.colDATUM.OptionsColumn.AllowEdit = False
        Me.colDATUM.OptionsColumn.AllowFocus = False
        Me.colDATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDATUM.Visible = True
        Me.colDATUM.VisibleIndex = 4
        Me.colDATUM.Width = 90
        '
        'colDPO
        '
        Me.colDPO.Caption = "Dospjeće"
        Me.colDPO.DisplayFormat.FormatString = "d"
        Me.colDPO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDPO.FieldName = "DPO"
        Me.colDPO.Name = "colDPO"
        Me.colDPO.OptionsColumn.AllowEdit = False
        Me.colDPO.OptionsColumn.AllowFocus = False
        Me.colDPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colDPO.Visible = True
        Me.colDPO.VisibleIndex = 5
        Me.colDPO.Width = 72
        '
        'colIZNOS
        '
        Me.colIZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.colIZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZNOS.Caption = "Iznos"
        Me.colIZNOS.DisplayFormat.FormatString = "n2"
        Me.colIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZNOS.FieldName = "IZNOS"
        Me.colIZNOS.Name = "colIZNOS"
        Me.colIZNOS.OptionsColumn.AllowEdit = False
        Me.colIZNOS.OptionsColumn.AllowFocus = False
        Me.colIZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colIZNOS.Visible = True
        Me.colIZNOS.VisibleIndex = 6
        Me.colIZNOS.Width = 76
        '
        'colOSNOVICA
        '
        Me.colOSNOVICA.AppearanceCell.Options.UseTextOptions = True
        Me.colOSNOVICA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOSNOVICA.AppearanceHeader.Options.UseTextOptions = True
        Me.colOSNOVICA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOSNOVICA.Caption = "Osnovica"
        Me.colOSNOVICA.DisplayFormat.FormatString = "n2"
        Me.colOSNOVICA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOSNOVICA.FieldName = "OSNOVICA"
        Me.colOSNOVICA.Name = "colOSNOVICA"
        Me.colOSNOVICA.OptionsColumn.AllowEdit = False
        Me.colOSNOVICA.OptionsColumn.AllowFocus = False
        Me.colOSNOVICA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOSNOVICA.Visible = True
        Me.colOSNOVICA.VisibleIndex = 7
        Me.colOSNOVICA.Width = 73
        '
        'colPDV
        '
        Me.colPDV.AppearanceCell.Options.UseTextOptions = True
        Me.colPDV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPDV.AppearanceHeader.Options.UseTextOptions = True
        Me.colPDV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPDV.Caption = "PDV"
        Me.colPDV.DisplayFormat.FormatString = "n2"
        Me.colPDV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPDV.FieldName = "PDV"
        Me.colPDV.Name = "colPDV"
        Me.colPDV.OptionsColumn.AllowEdit = False
        Me.colPDV.OptionsColumn.AllowFocus = False
        Me.colPDV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPDV.Visible = True
        Me.colPDV.VisibleIndex = 8
        Me.colPDV.Width = 69
        '
        'colPRAVILO
        '
        Me.colPRAVILO.Caption = "Šema"
        Me.colPRAVILO.FieldName = "PRAVILO"
        Me.colPRAVILO.Name = "colPRAVILO"
        Me.colPRAVILO.OptionsColumn.AllowEdit = False
        Me.colPRAVILO.OptionsColumn.AllowFocus = False
        Me.colPRAVILO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPRAVILO.Visible = True
        Me.colPRAVILO.VisibleIndex = 9
        Me.colPRAVILO.Width = 87
        '
        'ColPRAVILO_ID
        '
        Me.ColPRAVILO_ID.Caption = "Pravilo ID"
        Me.ColPRAVILO_ID.FieldName = "PRAVILO_ID"
        Me.ColPRAVILO_ID.Name = "ColPRAVILO_ID"
        Me.ColPRAVILO_ID.OptionsColumn.AllowEdit = False
        Me.ColPRAVILO_ID.OptionsColumn.AllowFocus = False
        Me.ColPRAVILO_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colNAPOMENA
        '
        Me.colNAPOMENA.Caption = "Napomena"
        Me.colNAPOMENA.FieldName = "NAPOMENA"
        Me.colNAPOMENA.Name = "colNAPOMENA"
        Me.colNAPOMENA.OptionsColumn.AllowEdit = False
        Me.colNAPOMENA.OptionsColumn.AllowFocus = False
        Me.colNAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colNAPOMENA.Visible = True
        Me.colNAPOMENA.VisibleIndex = 10
        Me.colNAPOMENA.Width = 105
        '
        'lblPath
        '
        Me.lblPath.Location = New System.Drawing.Point(131, 16)
        Me.lblPath.Name = "lblPath"
        Me.lblPath.Size = New System.Drawing.Size(12, 13)
        Me.lblPath.TabIndex = 107
        Me.lblPath.Text = "..."
        '
        'OpenFD
        '
        Me.OpenFD.Title = "Import..."
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(1092, 19)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboOpcije.Properties.DropDownRows = 3
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 109
        '
        'GCNalog
        '
        Me.GCNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCNalog.Controls.Add(Me.LookUpVN)
        Me.GCNalog.Controls.Add(Me.lblVN)
        Me.GCNalog.Controls.Add(Me.deDatumNaloga)
        Me.GCNalog.Controls.Add(Me.lblBrojNaloga)
        Me.GCNalog.Controls.Add(Me.txtBrojNaloga)
        Me.GCNalog.Controls.Add(Me.lblDatumNaloga)
        Me.GCNalog.Location = New System.Drawing.Point(183, 447)
        Me.GCNalog.Name = "GCNalog"
        Me.GCNalog.Size = New System.Drawing.Size(782, 118)
        Me.GCNalog.TabIndex = 110
        Me.GCNalog.Text = "GCNalog"
        '
        'LookUpVN
        '
        Me.LookUpVN.EnterMoveNextControl = True
        Me.LookUpVN.Location = New System.Drawing.Point(300, 32)
        Me.LookUpVN.Name = "LookUpVN"
        Me.LookUpVN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpVN.Properties.Appearance.Options.UseFont = True
        Me.LookUpVN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpVN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpVN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.LookUpVN.Properties.DropDownRows = 10
        Me.LookUpVN.Properties.ImmediatePopup = True
        Me.LookUpVN.Properties.NullText = ""
        Me.LookUpVN.Properties.ShowFooter = False
        Me.LookUpVN.Properties.ShowHeader = False
        Me.LookUpVN.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpVN.Size = New System.Drawing.Size(319, 20)
        Me.LookUpVN.TabIndex = 2
        '
        'lblVN
        '
        Me.lblVN.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVN.Appearance.Options.UseFont = True
        Me.lblVN.Location = New System.Drawing.Point(163, 35)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(27, 14)
        Me.lblVN.TabIndex = 6
        Me.lblVN.Text = "lblVN"
        '
        'deDatumNaloga
        '
        Me.deDatumNaloga.EditValue = Nothing
        Me.deDatumNaloga.EnterMoveNextControl = True
        Me.deDatumNaloga.Location = New System.Drawing.Point(300, 84)
        Me.deDatumNaloga.Name = "deDatumNaloga"
        Me.deDatumNaloga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDatumNaloga.Properties.Appearance.Options.UseFont = True
        Me.deDatumNaloga.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumNaloga.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumNaloga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNaloga.Properties.Mask.EditMask = ""
        Me.deDatumNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumNaloga.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumNaloga.Properties.NullDate = New Date(1939, 7, 7, 16, 39, 2, 0)
        Me.deDatumNaloga.Size = New System.Drawing.Size(148, 20)
        Me.deDatumNaloga.TabIndex = 4
        '
        'lblBrojNaloga
        '
        Me.lblBrojNaloga.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBrojNaloga.Appearance.Options.UseFont = True
        Me.lblBrojNaloga.Location = New System.Drawing.Point(163, 61)
        Me.lblBrojNaloga.Name = "lblBrojNaloga"
        Me.lblBrojNaloga.Size = New System.Drawing.Size(68, 14)
        Me.lblBrojNaloga.TabIndex = 8
        Me.lblBrojNaloga.Text = "lblBrojNaloga"
        '
        'txtBrojNaloga
        '
        Me.txtBrojNaloga.EditValue = ""
        Me.txtBrojNaloga.EnterMoveNextControl = True
        Me.txtBrojNaloga.Location = New System.Drawing.Point(300, 58)
        Me.txtBrojNaloga.Name = "txtBrojNaloga"
        Me.txtBrojNaloga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBrojNaloga.Properties.Appearance.Options.UseFont = True
        Me.txtBrojNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojNaloga.Properties.Mask.EditMask = "d6"
        Me.txtBrojNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBrojNaloga.Properties.MaxLength = 6
        Me.txtBrojNaloga.Size = New System.Drawing.Size(148, 20)
        Me.txtBrojNaloga.TabIndex = 3
        '
        'lblDatumNaloga
        '
        Me.lblDatumNaloga.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumNaloga.Appearance.Options.UseFont = True
        Me.lblDatumNaloga.Appearance.Options.UseTextOptions = True
        Me.lblDatumNaloga.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDatumNaloga.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDatumNaloga.Location = New System.Drawing.Point(163, 84)
        Me.lblDatumNaloga.Name = "lblDatumNaloga"
        Me.lblDatumNaloga.Size = New System.Drawing.Size(99, 20)
        Me.lblDatumNaloga.TabIndex = 10
        Me.lblDatumNaloga.Text = "lblDatumNaloga"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(17, 535)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 112
        Me.btnIzlaz.Text = "btnOtkaziZag"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(1025, 535)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimi.TabIndex = 111
        Me.btnSnimi.Text = "btnSnimiZag"
        '
        'GCSingle
        '
        Me.GCSingle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCSingle.Controls.Add(Me.LabelControl1)
        Me.GCSingle.Controls.Add(Me.txtComment)
        Me.GCSingle.Controls.Add(Me.lblPravilo)
        Me.GCSingle.Controls.Add(Me.cboPravilo)
        Me.GCSingle.Controls.Add(Me.lblPDV)
        Me.GCSingle.Controls.Add(Me.lblOsnovica)
        Me.GCSingle.Controls.Add(Me.lblIznos)
        Me.GCSingle.Controls.Add(Me.cePDV)
        Me.GCSingle.Controls.Add(Me.ceOsnovica)
        Me.GCSingle.Controls.Add(Me.lblDospjece)
        Me.GCSingle.Controls.Add(Me.deDPO)
        Me.GCSingle.Controls.Add(Me.lblDatum)
        Me.GCSingle.Controls.Add(Me.deDatum)
        Me.GCSingle.Controls.Add(Me.ceIZNOS)
        Me.GCSingle.Controls.Add(Me.lblRacun)
        Me.GCSingle.Controls.Add(Me.lblVendor)
        Me.GCSingle.Controls.Add(Me.txtRacun)
        Me.GCSingle.Controls.Add(Me.txtVendor)
        Me.GCSingle.Controls.Add(Me.txtDatoteka)
        Me.GCSingle.Controls.Add(Me.lblXMLDatoteka)
        Me.GCSingle.Controls.Add(Me.btnOtkaziSta)
        Me.GCSingle.Controls.Add(Me.btnSnimiSta)
        Me.GCSingle.Location = New System.Drawing.Point(1065, 160)
        Me.GCSingle.Name = "GCSingle"
        Me.GCSingle.Size = New System.Drawing.Size(1098, 553)
        Me.GCSingle.TabIndex = 300
        Me.GCSingle.Text = "Stavka"
        Me.GCSingle.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(251, 322)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl1.TabIndex = 312
        Me.LabelControl1.Text = "Napomena"
        '
        'txtComment
        '
        Me.txtComment.EditValue = ""
        Me.txtComment.EnterMoveNextControl = True
        Me.txtComment.Location = New System.Drawing.Point(371, 319)
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtComment.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtComment.Properties.MaxLength = 500
        Me.txtComment.Size = New System.Drawing.Size(380, 20)
        Me.txtComment.TabIndex = 310
        '
        'lblPravilo
        '
        Me.lblPravilo.Location = New System.Drawing.Point(251, 297)
        Me.lblPravilo.Name = "lblPravilo"
        Me.lblPravilo.Size = New System.Drawing.Size(26, 13)
        Me.lblPravilo.TabIndex = 27
        Me.lblPravilo.Text = "Šema"
        '
        'cboPravilo
        '
        Me.cboPravilo.EnterMoveNextControl = True
        Me.cboPravilo.Location = New System.Drawing.Point(371, 293)
        Me.cboPravilo.Name = "cboPravilo"
        Me.cboPravilo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cboPravilo.Properties.Appearance.Options.UseFont = True
        Me.cboPravilo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboPravilo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboPravilo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboPravilo.Properties.DropDownRows = 10
        Me.cboPravilo.Properties.ImmediatePopup = True
        Me.cboPravilo.Properties.NullText = ""
        Me.cboPravilo.Properties.ShowFooter = False
        Me.cboPravilo.Properties.ShowHeader = False
        Me.cboPravilo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cboPravilo.Size = New System.Drawing.Size(380, 20)
        Me.cboPravilo.TabIndex = 309
        '
        'lblPDV
        '
        Me.lblPDV.Location = New System.Drawing.Point(251, 270)
        Me.lblPDV.Name = "lblPDV"
        Me.lblPDV.Size = New System.Drawing.Size(19, 13)
        Me.lblPDV.TabIndex = 25
        Me.lblPDV.Text = "PDV"
        '
        'lblOsnovica
        '
        Me.lblOsnovica.Location = New System.Drawing.Point(251, 244)
        Me.lblOsnovica.Name = "lblOsnovica"
        Me.lblOsnovica.Size = New System.Drawing.Size(44, 13)
        Me.lblOsnovica.TabIndex = 24
        Me.lblOsnovica.Text = "Osnovica"
        '
        'lblIznos
        '
        Me.lblIznos.Location = New System.Drawing.Point(251, 218)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Size = New System.Drawing.Size(62, 13)
        Me.lblIznos.TabIndex = 23
        Me.lblIznos.Text = "Iznos sa PDV"
        '
        'cePDV
        '
        Me.cePDV.EnterMoveNextControl = True
        Me.cePDV.Location = New System.Drawing.Point(371, 267)
        Me.cePDV.Name = "cePDV"
        Me.cePDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePDV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cePDV.Properties.DisplayFormat.FormatString = "n"
        Me.cePDV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDV.Properties.EditFormat.FormatString = "n"
        Me.cePDV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDV.Properties.Precision = 2
        Me.cePDV.Properties.ShowCloseButton = True
        Me.cePDV.Size = New System.Drawing.Size(380, 20)
        Me.cePDV.TabIndex = 308
        '
        'ceOsnovica
        '
        Me.ceOsnovica.EnterMoveNextControl = True
        Me.ceOsnovica.Location = New System.Drawing.Point(371, 241)
        Me.ceOsnovica.Name = "ceOsnovica"
        Me.ceOsnovica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOsnovica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOsnovica.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceOsnovica.Properties.DisplayFormat.FormatString = "n"
        Me.ceOsnovica.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovica.Properties.EditFormat.FormatString = "n"
        Me.ceOsnovica.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovica.Properties.Precision = 2
        Me.ceOsnovica.Properties.ShowCloseButton = True
        Me.ceOsnovica.Size = New System.Drawing.Size(380, 20)
        Me.ceOsnovica.TabIndex = 307
        '
        'lblDospjece
        '
        Me.lblDospjece.Location = New System.Drawing.Point(251, 193)
        Me.lblDospjece.Name = "lblDospjece"
        Me.lblDospjece.Size = New System.Drawing.Size(44, 13)
        Me.lblDospjece.TabIndex = 20
        Me.lblDospjece.Text = "Dospjeće"
        '
        'deDPO
        '
        Me.deDPO.EditValue = Nothing
        Me.deDPO.EnterMoveNextControl = True
        Me.deDPO.Location = New System.Drawing.Point(371, 189)
        Me.deDPO.Name = "deDPO"
        Me.deDPO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDPO.Properties.Appearance.Options.UseFont = True
        Me.deDPO.Properties.Appearance.Options.UseTextOptions = True
        Me.deDPO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDPO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDPO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDPO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deDPO.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDPO.Properties.Mask.EditMask = ""
        Me.deDPO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDPO.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDPO.Properties.NullDate = New Date(1939, 7, 7, 16, 39, 14, 0)
        Me.deDPO.Size = New System.Drawing.Size(380, 20)
        Me.deDPO.TabIndex = 305
        Me.deDPO.Tag = "lblDatumDok"
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(251, 167)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(31, 13)
        Me.lblDatum.TabIndex = 18
        Me.lblDatum.Text = "Datum"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(371, 163)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDatum.Properties.Appearance.Options.UseFont = True
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 39, 14, 0)
        Me.deDatum.Size = New System.Drawing.Size(380, 20)
        Me.deDatum.TabIndex = 304
        Me.deDatum.Tag = "lblDatumDok"
        '
        'ceIZNOS
        '
        Me.ceIZNOS.EnterMoveNextControl = True
        Me.ceIZNOS.Location = New System.Drawing.Point(371, 215)
        Me.ceIZNOS.Name = "ceIZNOS"
        Me.ceIZNOS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIZNOS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIZNOS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceIZNOS.Properties.DisplayFormat.FormatString = "n"
        Me.ceIZNOS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIZNOS.Properties.EditFormat.FormatString = "n"
        Me.ceIZNOS.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIZNOS.Properties.Precision = 2
        Me.ceIZNOS.Properties.ShowCloseButton = True
        Me.ceIZNOS.Size = New System.Drawing.Size(380, 20)
        Me.ceIZNOS.TabIndex = 306
        '
        'lblRacun
        '
        Me.lblRacun.Location = New System.Drawing.Point(251, 140)
        Me.lblRacun.Name = "lblRacun"
        Me.lblRacun.Size = New System.Drawing.Size(30, 13)
        Me.lblRacun.TabIndex = 15
        Me.lblRacun.Text = "Račun"
        '
        'lblVendor
        '
        Me.lblVendor.Location = New System.Drawing.Point(251, 114)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(34, 13)
        Me.lblVendor.TabIndex = 14
        Me.lblVendor.Text = "Vendor"
        '
        'txtRacun
        '
        Me.txtRacun.EditValue = ""
        Me.txtRacun.EnterMoveNextControl = True
        Me.txtRacun.Location = New System.Drawing.Point(371, 137)
        Me.txtRacun.Name = "txtRacun"
        Me.txtRacun.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRacun.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRacun.Properties.MaxLength = 30
        Me.txtRacun.Size = New System.Drawing.Size(380, 20)
        Me.txtRacun.TabIndex = 303
        '
        'txtVendor
        '
        Me.txtVendor.EditValue = ""
        Me.txtVendor.EnterMoveNextControl = True
        Me.txtVendor.Location = New System.Drawing.Point(371, 111)
        Me.txtVendor.Name = "txtVendor"
        Me.txtVendor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVendor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVendor.Properties.MaxLength = 100
        Me.txtVendor.Size = New System.Drawing.Size(380, 20)
        Me.txtVendor.TabIndex = 302
        '
        'txtDatoteka
        '
        Me.txtDatoteka.EditValue = ""
        Me.txtDatoteka.Enabled = False
        Me.txtDatoteka.EnterMoveNextControl = True
        Me.txtDatoteka.Location = New System.Drawing.Point(371, 85)
        Me.txtDatoteka.Name = "txtDatoteka"
        Me.txtDatoteka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDatoteka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDatoteka.Properties.MaxLength = 100
        Me.txtDatoteka.Size = New System.Drawing.Size(380, 20)
        Me.txtDatoteka.TabIndex = 301
        '
        'lblXMLDatoteka
        '
        Me.lblXMLDatoteka.Location = New System.Drawing.Point(251, 88)
        Me.lblXMLDatoteka.Name = "lblXMLDatoteka"
        Me.lblXMLDatoteka.Size = New System.Drawing.Size(66, 13)
        Me.lblXMLDatoteka.TabIndex = 10
        Me.lblXMLDatoteka.Text = "XML Datoteka"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Location = New System.Drawing.Point(655, 352)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkaziSta.TabIndex = 316
        Me.btnOtkaziSta.Text = "Otkazi"
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Location = New System.Drawing.Point(534, 352)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimiSta.TabIndex = 315
        Me.btnSnimiSta.Text = "snimi"
        '
        'rgVrsta
        '
        Me.rgVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgVrsta.EditValue = CType(0S, Short)
        Me.rgVrsta.EnterMoveNextControl = True
        Me.rgVrsta.Location = New System.Drawing.Point(914, 12)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrsta.Properties.Columns = 3
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "e-Slog"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "x-Slog")})
        Me.rgVrsta.Size = New System.Drawing.Size(173, 29)
        Me.rgVrsta.TabIndex = 301
        '
        'GKImportSyvoza
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1127, 577)
        Me.Controls.Add(Me.rgVrsta)
        Me.Controls.Add(Me.GCSingle)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GCNalog)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.lblPath)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lbldatoteka)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "GKImportSyvoza"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import e-SLOG"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCNalog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCNalog.ResumeLayout(False)
        Me.GCNalog.PerformLayout()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSingle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCSingle.ResumeLayout(False)
        Me.GCSingle.PerformLayout()
        CType(Me.txtComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPravilo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOsnovica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIZNOS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRacun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVendor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbldatoteka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDATOTEKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVENDOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FBD As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblPath As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPDV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colPRAVILO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCNalog As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblDospjece As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDPO As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cePDV As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceOsnovica As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOsnovica As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPravilo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPravilo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumNaloga As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblBrojNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBrojNaloga As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatumNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ColPRAVILO_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colOSNOVICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCSingle As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnOtkaziSta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimiSta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtVendor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDatoteka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblXMLDatoteka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRacun As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVendor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRacun As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceIZNOS As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cm_newShema As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colNAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComment As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
End Class
