<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMLagerUpitnaForm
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
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvrsta_skladista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCGrupeProizvodjaci = New DevExpress.XtraGrid.GridControl()
        Me.gViewGrupe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_KATEGORIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblStanjeNaDan = New DevExpress.XtraEditors.LabelControl()
        Me.deStanjeNaDan = New DevExpress.XtraEditors.DateEdit()
        Me.ceDnevnaObrada = New DevExpress.XtraEditors.CheckEdit()
        Me.ceSamoSaStanjem = New DevExpress.XtraEditors.CheckEdit()
        Me.ceSortPoNazivu = New DevExpress.XtraEditors.CheckEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel = New DevExpress.XtraEditors.PanelControl()
        Me.ceNegativnoSamo = New DevExpress.XtraEditors.CheckEdit()
        Me.rgCijene = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ceVPCNeto = New DevExpress.XtraEditors.CheckEdit()
        Me.cboJM = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblJM = New DevExpress.XtraEditors.LabelControl()
        Me.rgGrupaProizv = New DevExpress.XtraEditors.RadioGroup()
        Me.chkBarKod = New DevExpress.XtraEditors.CheckEdit()
        Me.chkEur = New DevExpress.XtraEditors.CheckEdit()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupeProizvodjaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gViewGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deStanjeNaDan.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deStanjeNaDan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSamoSaStanjem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSortPoNazivu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel.SuspendLayout()
        CType(Me.ceNegativnoSamo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgCijene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.ceVPCNeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboJM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgGrupaProizv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBarKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEur.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(579, 182)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKL_ID, Me.colSKL_NAZIV, Me.colvrsta_skladista})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.FocusLeaveOnTab = True
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colSKL_ID
        '
        Me.colSKL_ID.FieldName = "SKL_ID"
        Me.colSKL_ID.Name = "colSKL_ID"
        Me.colSKL_ID.OptionsColumn.AllowEdit = False
        Me.colSKL_ID.OptionsColumn.AllowFocus = False
        Me.colSKL_ID.OptionsColumn.FixedWidth = True
        Me.colSKL_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colSKL_ID.Visible = True
        Me.colSKL_ID.VisibleIndex = 0
        '
        'colSKL_NAZIV
        '
        Me.colSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.colSKL_NAZIV.Name = "colSKL_NAZIV"
        Me.colSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSKL_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKL_NAZIV.Visible = True
        Me.colSKL_NAZIV.VisibleIndex = 1
        Me.colSKL_NAZIV.Width = 450
        '
        'colvrsta_skladista
        '
        Me.colvrsta_skladista.Caption = "vrsta_skladista"
        Me.colvrsta_skladista.FieldName = "SKL_VRSTA_SKLADISTA"
        Me.colvrsta_skladista.Name = "colvrsta_skladista"
        Me.colvrsta_skladista.OptionsColumn.AllowEdit = False
        Me.colvrsta_skladista.OptionsColumn.AllowFocus = False
        Me.colvrsta_skladista.OptionsColumn.ShowInCustomizationForm = False
        Me.colvrsta_skladista.Width = 74
        '
        'GCGrupeProizvodjaci
        '
        Me.GCGrupeProizvodjaci.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCGrupeProizvodjaci.Location = New System.Drawing.Point(12, 228)
        Me.GCGrupeProizvodjaci.MainView = Me.gViewGrupe
        Me.GCGrupeProizvodjaci.Name = "GCGrupeProizvodjaci"
        Me.GCGrupeProizvodjaci.Size = New System.Drawing.Size(579, 174)
        Me.GCGrupeProizvodjaci.TabIndex = 3
        Me.GCGrupeProizvodjaci.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gViewGrupe})
        '
        'gViewGrupe
        '
        Me.gViewGrupe.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colNAZIV, Me.colPLU, Me.colAGP_KATEGORIJA})
        Me.gViewGrupe.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gViewGrupe.GridControl = Me.GCGrupeProizvodjaci
        Me.gViewGrupe.Name = "gViewGrupe"
        Me.gViewGrupe.OptionsBehavior.FocusLeaveOnTab = True
        Me.gViewGrupe.OptionsCustomization.AllowGroup = False
        Me.gViewGrupe.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gViewGrupe.OptionsMenu.EnableGroupPanelMenu = False
        Me.gViewGrupe.OptionsNavigation.UseTabKey = False
        Me.gViewGrupe.OptionsView.ShowAutoFilterRow = True
        Me.gViewGrupe.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gViewGrupe.OptionsView.ShowGroupPanel = False
        Me.gViewGrupe.OptionsView.ShowIndicator = False
        '
        'colID
        '
        Me.colID.AppearanceCell.Options.UseTextOptions = True
        Me.colID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colID.AppearanceHeader.Options.UseTextOptions = True
        Me.colID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colID.OptionsColumn.FixedWidth = True
        Me.colID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        '
        'colNAZIV
        '
        Me.colNAZIV.FieldName = "NAZIV"
        Me.colNAZIV.Name = "colNAZIV"
        Me.colNAZIV.OptionsColumn.AllowEdit = False
        Me.colNAZIV.OptionsColumn.AllowFocus = False
        Me.colNAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colNAZIV.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNAZIV.Visible = True
        Me.colNAZIV.VisibleIndex = 1
        Me.colNAZIV.Width = 298
        '
        'colPLU
        '
        Me.colPLU.FieldName = "PLU"
        Me.colPLU.Name = "colPLU"
        Me.colPLU.OptionsColumn.AllowEdit = False
        Me.colPLU.OptionsColumn.AllowFocus = False
        Me.colPLU.OptionsColumn.ShowInCustomizationForm = False
        '
        'colAGP_KATEGORIJA
        '
        Me.colAGP_KATEGORIJA.FieldName = "AGP_KATEGORIJA"
        Me.colAGP_KATEGORIJA.Name = "colAGP_KATEGORIJA"
        Me.colAGP_KATEGORIJA.OptionsColumn.AllowEdit = False
        Me.colAGP_KATEGORIJA.OptionsColumn.AllowFocus = False
        Me.colAGP_KATEGORIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_KATEGORIJA.Visible = True
        Me.colAGP_KATEGORIJA.VisibleIndex = 2
        Me.colAGP_KATEGORIJA.Width = 157
        '
        'lblStanjeNaDan
        '
        Me.lblStanjeNaDan.Location = New System.Drawing.Point(12, 408)
        Me.lblStanjeNaDan.Name = "lblStanjeNaDan"
        Me.lblStanjeNaDan.Size = New System.Drawing.Size(73, 13)
        Me.lblStanjeNaDan.TabIndex = 2
        Me.lblStanjeNaDan.Text = "lblStanjeNaDan"
        '
        'deStanjeNaDan
        '
        Me.deStanjeNaDan.EditValue = Nothing
        Me.deStanjeNaDan.EnterMoveNextControl = True
        Me.deStanjeNaDan.Location = New System.Drawing.Point(12, 427)
        Me.deStanjeNaDan.Name = "deStanjeNaDan"
        Me.deStanjeNaDan.Properties.Appearance.Options.UseTextOptions = True
        Me.deStanjeNaDan.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deStanjeNaDan.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deStanjeNaDan.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deStanjeNaDan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deStanjeNaDan.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deStanjeNaDan.Properties.Mask.EditMask = ""
        Me.deStanjeNaDan.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deStanjeNaDan.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deStanjeNaDan.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 3, 0)
        Me.deStanjeNaDan.Size = New System.Drawing.Size(126, 20)
        Me.deStanjeNaDan.TabIndex = 4
        '
        'ceDnevnaObrada
        '
        Me.ceDnevnaObrada.EnterMoveNextControl = True
        Me.ceDnevnaObrada.Location = New System.Drawing.Point(5, 8)
        Me.ceDnevnaObrada.Name = "ceDnevnaObrada"
        Me.ceDnevnaObrada.Properties.Caption = "ceDnevnaObrada"
        Me.ceDnevnaObrada.Size = New System.Drawing.Size(177, 20)
        Me.ceDnevnaObrada.TabIndex = 0
        '
        'ceSamoSaStanjem
        '
        Me.ceSamoSaStanjem.EnterMoveNextControl = True
        Me.ceSamoSaStanjem.Location = New System.Drawing.Point(5, 28)
        Me.ceSamoSaStanjem.Name = "ceSamoSaStanjem"
        Me.ceSamoSaStanjem.Properties.Caption = "ceSamoSaStanjem"
        Me.ceSamoSaStanjem.Size = New System.Drawing.Size(177, 20)
        Me.ceSamoSaStanjem.TabIndex = 1
        '
        'ceSortPoNazivu
        '
        Me.ceSortPoNazivu.EnterMoveNextControl = True
        Me.ceSortPoNazivu.Location = New System.Drawing.Point(5, 68)
        Me.ceSortPoNazivu.Name = "ceSortPoNazivu"
        Me.ceSortPoNazivu.Properties.Caption = "ceSortPoNazivu"
        Me.ceSortPoNazivu.Size = New System.Drawing.Size(177, 20)
        Me.ceSortPoNazivu.TabIndex = 3
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 508)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(495, 508)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 9
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'Panel
        '
        Me.Panel.Controls.Add(Me.ceNegativnoSamo)
        Me.Panel.Controls.Add(Me.ceSamoSaStanjem)
        Me.Panel.Controls.Add(Me.ceDnevnaObrada)
        Me.Panel.Controls.Add(Me.ceSortPoNazivu)
        Me.Panel.Location = New System.Drawing.Point(158, 408)
        Me.Panel.Name = "Panel"
        Me.Panel.Size = New System.Drawing.Size(193, 89)
        Me.Panel.TabIndex = 7
        Me.Panel.TabStop = True
        '
        'ceNegativnoSamo
        '
        Me.ceNegativnoSamo.EnterMoveNextControl = True
        Me.ceNegativnoSamo.Location = New System.Drawing.Point(5, 48)
        Me.ceNegativnoSamo.Name = "ceNegativnoSamo"
        Me.ceNegativnoSamo.Properties.Caption = "ceNegativnoSamo"
        Me.ceNegativnoSamo.Size = New System.Drawing.Size(177, 20)
        Me.ceNegativnoSamo.TabIndex = 2
        '
        'rgCijene
        '
        Me.rgCijene.EditValue = CType(0S, Short)
        Me.rgCijene.EnterMoveNextControl = True
        Me.rgCijene.Location = New System.Drawing.Point(3, 0)
        Me.rgCijene.Name = "rgCijene"
        Me.rgCijene.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgCijene.Properties.Appearance.Options.UseBackColor = True
        Me.rgCijene.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgCijene.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "nab c"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "vpC"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Short), "mpC")})
        Me.rgCijene.Size = New System.Drawing.Size(183, 83)
        Me.rgCijene.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.ceVPCNeto)
        Me.PanelControl1.Controls.Add(Me.rgCijene)
        Me.PanelControl1.Location = New System.Drawing.Point(357, 408)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(234, 89)
        Me.PanelControl1.TabIndex = 8
        Me.PanelControl1.TabStop = True
        '
        'ceVPCNeto
        '
        Me.ceVPCNeto.EnterMoveNextControl = True
        Me.ceVPCNeto.Location = New System.Drawing.Point(100, 33)
        Me.ceVPCNeto.Name = "ceVPCNeto"
        Me.ceVPCNeto.Properties.Caption = "Neto (RS)"
        Me.ceVPCNeto.Size = New System.Drawing.Size(86, 20)
        Me.ceVPCNeto.TabIndex = 14
        '
        'cboJM
        '
        Me.cboJM.EnterMoveNextControl = True
        Me.cboJM.Location = New System.Drawing.Point(12, 471)
        Me.cboJM.Name = "cboJM"
        Me.cboJM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboJM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboJM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboJM.Properties.DropDownRows = 5
        Me.cboJM.Properties.NullText = ""
        Me.cboJM.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboJM.Properties.ShowFooter = False
        Me.cboJM.Properties.ShowHeader = False
        Me.cboJM.Size = New System.Drawing.Size(126, 20)
        Me.cboJM.TabIndex = 6
        '
        'lblJM
        '
        Me.lblJM.Location = New System.Drawing.Point(12, 452)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Size = New System.Drawing.Size(23, 13)
        Me.lblJM.TabIndex = 5
        Me.lblJM.Text = "lblJM"
        '
        'rgGrupaProizv
        '
        Me.rgGrupaProizv.EditValue = CType(0, Byte)
        Me.rgGrupaProizv.EnterMoveNextControl = True
        Me.rgGrupaProizv.Location = New System.Drawing.Point(12, 200)
        Me.rgGrupaProizv.Name = "rgGrupaProizv"
        Me.rgGrupaProizv.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgGrupaProizv.Properties.Appearance.Options.UseBackColor = True
        Me.rgGrupaProizv.Properties.Columns = 5
        Me.rgGrupaProizv.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "grupa"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "proizv"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "zamjesnka"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "brend"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "marka")})
        Me.rgGrupaProizv.Size = New System.Drawing.Size(579, 22)
        Me.rgGrupaProizv.TabIndex = 1
        '
        'chkBarKod
        '
        Me.chkBarKod.EnterMoveNextControl = True
        Me.chkBarKod.Location = New System.Drawing.Point(114, 505)
        Me.chkBarKod.Name = "chkBarKod"
        Me.chkBarKod.Properties.Caption = "chkBarKod"
        Me.chkBarKod.Size = New System.Drawing.Size(64, 20)
        Me.chkBarKod.TabIndex = 11
        '
        'chkEur
        '
        Me.chkEur.EnterMoveNextControl = True
        Me.chkEur.Location = New System.Drawing.Point(114, 530)
        Me.chkEur.Name = "chkEur"
        Me.chkEur.Properties.Caption = "EUR"
        Me.chkEur.Size = New System.Drawing.Size(64, 20)
        Me.chkEur.TabIndex = 12
        '
        'rgVrsta
        '
        Me.rgVrsta.EditValue = CType(0S, Short)
        Me.rgVrsta.EnterMoveNextControl = True
        Me.rgVrsta.Location = New System.Drawing.Point(184, 507)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrsta.Properties.Columns = 3
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "Svi"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "samo roba"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Short), "samo proizvodi")})
        Me.rgVrsta.Size = New System.Drawing.Size(305, 33)
        Me.rgVrsta.TabIndex = 13
        '
        'RMLagerUpitnaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(603, 552)
        Me.Controls.Add(Me.rgVrsta)
        Me.Controls.Add(Me.chkEur)
        Me.Controls.Add(Me.chkBarKod)
        Me.Controls.Add(Me.rgGrupaProizv)
        Me.Controls.Add(Me.lblJM)
        Me.Controls.Add(Me.cboJM)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.lblStanjeNaDan)
        Me.Controls.Add(Me.deStanjeNaDan)
        Me.Controls.Add(Me.GCGrupeProizvodjaci)
        Me.Controls.Add(Me.GControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RMLagerUpitnaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMLagerUpitnaForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupeProizvodjaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gViewGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deStanjeNaDan.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deStanjeNaDan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSamoSaStanjem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSortPoNazivu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel.ResumeLayout(False)
        CType(Me.ceNegativnoSamo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgCijene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.ceVPCNeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboJM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgGrupaProizv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBarKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEur.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvrsta_skladista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCGrupeProizvodjaci As DevExpress.XtraGrid.GridControl
    Friend WithEvents gViewGrupe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblStanjeNaDan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deStanjeNaDan As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ceDnevnaObrada As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceSamoSaStanjem As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceSortPoNazivu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents rgCijene As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cboJM As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblJM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceNegativnoSamo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rgGrupaProizv As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents colPLU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_KATEGORIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkBarKod As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkEur As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ceVPCNeto As DevExpress.XtraEditors.CheckEdit
End Class
