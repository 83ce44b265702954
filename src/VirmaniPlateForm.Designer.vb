Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VirmaniPlateForm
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
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.gView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPLZ_GODINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLZ_MJESEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMJESEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLZ_DIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLZ_ENTITET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLZ_IDzag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colENTITET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.lblMjesto = New DevExpress.XtraEditors.LabelControl()
        Me.txtMjesto = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControlPoreski = New DevExpress.XtraEditors.GroupControl()
        Me.deDoDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.txtPozivNaBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblPozivNaBroj = New DevExpress.XtraEditors.LabelControl()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.ceObrisiPrethodne = New DevExpress.XtraEditors.CheckEdit()
        Me.cboVrstaKreiranja = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ceZdrNezZbirno = New DevExpress.XtraEditors.CheckEdit()
        Me.ceJIBObrJed = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMjesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlPoreski, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlPoreski.SuspendLayout()
        CType(Me.deDoDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPozivNaBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceObrisiPrethodne.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrstaKreiranja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceZdrNezZbirno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceJIBObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Location = New System.Drawing.Point(12, 31)
        Me.GCC.MainView = Me.gView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(370, 211)
        Me.GCC.TabIndex = 0
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gView})
        '
        'gView
        '
        Me.gView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPLZ_GODINA, Me.colPLZ_MJESEC, Me.colMJESEC, Me.colPLZ_DIO, Me.colPLZ_ENTITET, Me.colPLZ_IDzag, Me.colENTITET})
        Me.gView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gView.GridControl = Me.GCC
        Me.gView.Name = "gView"
        Me.gView.OptionsBehavior.Editable = False
        Me.gView.OptionsBehavior.ReadOnly = True
        Me.gView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gView.OptionsNavigation.UseTabKey = False
        Me.gView.OptionsView.ShowAutoFilterRow = True
        Me.gView.OptionsView.ShowGroupPanel = False
        Me.gView.OptionsView.ShowIndicator = False
        Me.gView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPLZ_GODINA, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPLZ_MJESEC, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMJESEC, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colPLZ_GODINA
        '
        Me.colPLZ_GODINA.AppearanceCell.Options.UseTextOptions = True
        Me.colPLZ_GODINA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPLZ_GODINA.FieldName = "PLZ_GODINA"
        Me.colPLZ_GODINA.Name = "colPLZ_GODINA"
        Me.colPLZ_GODINA.OptionsColumn.AllowEdit = False
        Me.colPLZ_GODINA.OptionsColumn.AllowFocus = False
        Me.colPLZ_GODINA.OptionsColumn.AllowMove = False
        Me.colPLZ_GODINA.OptionsColumn.AllowShowHide = False
        Me.colPLZ_GODINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPLZ_GODINA.Visible = True
        Me.colPLZ_GODINA.VisibleIndex = 0
        '
        'colPLZ_MJESEC
        '
        Me.colPLZ_MJESEC.FieldName = "PLZ_MJESEC"
        Me.colPLZ_MJESEC.Name = "colPLZ_MJESEC"
        Me.colPLZ_MJESEC.OptionsColumn.AllowEdit = False
        Me.colPLZ_MJESEC.OptionsColumn.AllowFocus = False
        Me.colPLZ_MJESEC.OptionsColumn.AllowMove = False
        Me.colPLZ_MJESEC.OptionsColumn.AllowShowHide = False
        Me.colPLZ_MJESEC.OptionsColumn.ShowInCustomizationForm = False
        Me.colPLZ_MJESEC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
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
        '
        'colPLZ_DIO
        '
        Me.colPLZ_DIO.AppearanceCell.Options.UseTextOptions = True
        Me.colPLZ_DIO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLZ_DIO.FieldName = "PLZ_DIO"
        Me.colPLZ_DIO.Name = "colPLZ_DIO"
        Me.colPLZ_DIO.OptionsColumn.AllowEdit = False
        Me.colPLZ_DIO.OptionsColumn.AllowFocus = False
        Me.colPLZ_DIO.OptionsColumn.AllowMove = False
        Me.colPLZ_DIO.OptionsColumn.AllowShowHide = False
        Me.colPLZ_DIO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPLZ_DIO.Visible = True
        Me.colPLZ_DIO.VisibleIndex = 2
        '
        'colPLZ_ENTITET
        '
        Me.colPLZ_ENTITET.FieldName = "PLZ_ENTITET"
        Me.colPLZ_ENTITET.Name = "colPLZ_ENTITET"
        Me.colPLZ_ENTITET.OptionsColumn.AllowEdit = False
        Me.colPLZ_ENTITET.OptionsColumn.AllowFocus = False
        Me.colPLZ_ENTITET.OptionsColumn.ShowInCustomizationForm = False
        Me.colPLZ_ENTITET.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPLZ_IDzag
        '
        Me.colPLZ_IDzag.FieldName = "PLZ_ID"
        Me.colPLZ_IDzag.Name = "colPLZ_IDzag"
        Me.colPLZ_IDzag.OptionsColumn.AllowEdit = False
        Me.colPLZ_IDzag.OptionsColumn.AllowFocus = False
        Me.colPLZ_IDzag.OptionsColumn.ShowInCustomizationForm = False
        Me.colPLZ_IDzag.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colENTITET
        '
        Me.colENTITET.FieldName = "ENTITET"
        Me.colENTITET.Name = "colENTITET"
        Me.colENTITET.OptionsColumn.AllowEdit = False
        Me.colENTITET.OptionsColumn.AllowFocus = False
        Me.colENTITET.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colENTITET.Visible = True
        Me.colENTITET.VisibleIndex = 3
        '
        'btnKreiraj
        '
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Location = New System.Drawing.Point(287, 485)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(95, 32)
        Me.btnKreiraj.TabIndex = 11
        Me.btnKreiraj.Text = "kreiraj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 485)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(95, 32)
        Me.btnIzlaz.TabIndex = 12
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'lblMjesto
        '
        Me.lblMjesto.Location = New System.Drawing.Point(45, 263)
        Me.lblMjesto.Name = "lblMjesto"
        Me.lblMjesto.Size = New System.Drawing.Size(42, 13)
        Me.lblMjesto.TabIndex = 1
        Me.lblMjesto.Text = "lblMjesto"
        '
        'txtMjesto
        '
        Me.txtMjesto.EnterMoveNextControl = True
        Me.txtMjesto.Location = New System.Drawing.Point(151, 260)
        Me.txtMjesto.Name = "txtMjesto"
        Me.txtMjesto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMjesto.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMjesto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMjesto.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtMjesto.Properties.MaxLength = 20
        Me.txtMjesto.Size = New System.Drawing.Size(127, 20)
        Me.txtMjesto.TabIndex = 2
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(45, 289)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 3
        Me.lblDatum.Text = "lblDatum"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(151, 286)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Size = New System.Drawing.Size(127, 20)
        Me.deDatum.TabIndex = 4
        '
        'GroupControlPoreski
        '
        Me.GroupControlPoreski.Controls.Add(Me.deDoDatuma)
        Me.GroupControlPoreski.Controls.Add(Me.lblDoDatuma)
        Me.GroupControlPoreski.Controls.Add(Me.deOdDatuma)
        Me.GroupControlPoreski.Controls.Add(Me.lblOdDatuma)
        Me.GroupControlPoreski.Location = New System.Drawing.Point(30, 312)
        Me.GroupControlPoreski.Name = "GroupControlPoreski"
        Me.GroupControlPoreski.Size = New System.Drawing.Size(317, 81)
        Me.GroupControlPoreski.TabIndex = 5
        Me.GroupControlPoreski.TabStop = True
        Me.GroupControlPoreski.Text = "GroupControl1"
        '
        'deDoDatuma
        '
        Me.deDoDatuma.EditValue = Nothing
        Me.deDoDatuma.EnterMoveNextControl = True
        Me.deDoDatuma.Location = New System.Drawing.Point(121, 50)
        Me.deDoDatuma.Name = "deDoDatuma"
        Me.deDoDatuma.Properties.Appearance.Options.UseTextOptions = True
        Me.deDoDatuma.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDoDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDoDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDoDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDoDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDoDatuma.Properties.Mask.EditMask = ""
        Me.deDoDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDoDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDoDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 51, 36, 0)
        Me.deDoDatuma.Size = New System.Drawing.Size(127, 20)
        Me.deDoDatuma.TabIndex = 3
        '
        'lblDoDatuma
        '
        Me.lblDoDatuma.Location = New System.Drawing.Point(15, 53)
        Me.lblDoDatuma.Name = "lblDoDatuma"
        Me.lblDoDatuma.Size = New System.Drawing.Size(60, 13)
        Me.lblDoDatuma.TabIndex = 2
        Me.lblDoDatuma.Text = "lblDoDatuma"
        '
        'deOdDatuma
        '
        Me.deOdDatuma.EditValue = Nothing
        Me.deOdDatuma.EnterMoveNextControl = True
        Me.deOdDatuma.Location = New System.Drawing.Point(121, 24)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.Appearance.Options.UseTextOptions = True
        Me.deOdDatuma.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 51, 22, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(127, 20)
        Me.deOdDatuma.TabIndex = 1
        '
        'lblOdDatuma
        '
        Me.lblOdDatuma.Location = New System.Drawing.Point(15, 27)
        Me.lblOdDatuma.Name = "lblOdDatuma"
        Me.lblOdDatuma.Size = New System.Drawing.Size(61, 13)
        Me.lblOdDatuma.TabIndex = 0
        Me.lblOdDatuma.Text = "lblOdDatuma"
        '
        'txtPozivNaBroj
        '
        Me.txtPozivNaBroj.EnterMoveNextControl = True
        Me.txtPozivNaBroj.Location = New System.Drawing.Point(151, 399)
        Me.txtPozivNaBroj.Name = "txtPozivNaBroj"
        Me.txtPozivNaBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPozivNaBroj.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPozivNaBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPozivNaBroj.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtPozivNaBroj.Properties.MaxLength = 10
        Me.txtPozivNaBroj.Size = New System.Drawing.Size(127, 20)
        Me.txtPozivNaBroj.TabIndex = 7
        '
        'lblPozivNaBroj
        '
        Me.lblPozivNaBroj.Location = New System.Drawing.Point(45, 402)
        Me.lblPozivNaBroj.Name = "lblPozivNaBroj"
        Me.lblPozivNaBroj.Size = New System.Drawing.Size(67, 13)
        Me.lblPozivNaBroj.TabIndex = 6
        Me.lblPozivNaBroj.Text = "lblPozivNaBroj"
        '
        'lblTip
        '
        Me.lblTip.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTip.Appearance.Options.UseFont = True
        Me.lblTip.Location = New System.Drawing.Point(12, 12)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(30, 13)
        Me.lblTip.TabIndex = 10
        Me.lblTip.Text = "lblTip"
        '
        'ceObrisiPrethodne
        '
        Me.ceObrisiPrethodne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceObrisiPrethodne.EnterMoveNextControl = True
        Me.ceObrisiPrethodne.Location = New System.Drawing.Point(149, 421)
        Me.ceObrisiPrethodne.Name = "ceObrisiPrethodne"
        Me.ceObrisiPrethodne.Properties.Caption = "cebrisiprethodne"
        Me.ceObrisiPrethodne.Size = New System.Drawing.Size(198, 20)
        Me.ceObrisiPrethodne.TabIndex = 8
        '
        'cboVrstaKreiranja
        '
        Me.cboVrstaKreiranja.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboVrstaKreiranja.EnterMoveNextControl = True
        Me.cboVrstaKreiranja.Location = New System.Drawing.Point(113, 491)
        Me.cboVrstaKreiranja.Name = "cboVrstaKreiranja"
        Me.cboVrstaKreiranja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrstaKreiranja.Properties.DropDownRows = 4
        Me.cboVrstaKreiranja.Size = New System.Drawing.Size(165, 20)
        Me.cboVrstaKreiranja.TabIndex = 10
        '
        'ceZdrNezZbirno
        '
        Me.ceZdrNezZbirno.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceZdrNezZbirno.EnterMoveNextControl = True
        Me.ceZdrNezZbirno.Location = New System.Drawing.Point(149, 446)
        Me.ceZdrNezZbirno.Name = "ceZdrNezZbirno"
        Me.ceZdrNezZbirno.Properties.Caption = "ceZdrNezZbirno"
        Me.ceZdrNezZbirno.Size = New System.Drawing.Size(198, 20)
        Me.ceZdrNezZbirno.TabIndex = 9
        '
        'ceJIBObrJed
        '
        Me.ceJIBObrJed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceJIBObrJed.EnterMoveNextControl = True
        Me.ceJIBObrJed.Location = New System.Drawing.Point(149, 469)
        Me.ceJIBObrJed.Name = "ceJIBObrJed"
        Me.ceJIBObrJed.Properties.Caption = "ceJIBObrJed"
        Me.ceJIBObrJed.Size = New System.Drawing.Size(132, 20)
        Me.ceJIBObrJed.TabIndex = 13
        '
        'VirmaniPlateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(394, 529)
        Me.Controls.Add(Me.ceJIBObrJed)
        Me.Controls.Add(Me.ceZdrNezZbirno)
        Me.Controls.Add(Me.cboVrstaKreiranja)
        Me.Controls.Add(Me.ceObrisiPrethodne)
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.txtPozivNaBroj)
        Me.Controls.Add(Me.lblPozivNaBroj)
        Me.Controls.Add(Me.GroupControlPoreski)
        Me.Controls.Add(Me.deDatum)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.txtMjesto)
        Me.Controls.Add(Me.lblMjesto)
        Me.Controls.Add(Me.btnKreiraj)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VirmaniPlateForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VirmaniPlateForm"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMjesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlPoreski, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlPoreski.ResumeLayout(False)
        Me.GroupControlPoreski.PerformLayout()
        CType(Me.deDoDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPozivNaBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceObrisiPrethodne.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrstaKreiranja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceZdrNezZbirno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceJIBObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents gView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPLZ_GODINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLZ_MJESEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMJESEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLZ_DIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLZ_ENTITET As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLZ_IDzag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colENTITET As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblMjesto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMjesto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControlPoreski As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtPozivNaBroj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPozivNaBroj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceObrisiPrethodne As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboVrstaKreiranja As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ceZdrNezZbirno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceJIBObrJed As DevExpress.XtraEditors.CheckEdit
End Class
