<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKUpitnaBlagajna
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
        Me.GCKonta = New DevExpress.XtraGrid.GridControl()
        Me.GVKonta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKonto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOpisKonta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCPeriod = New DevExpress.XtraEditors.GroupControl()
        Me.lblValuta = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpValuta = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
        Me.rgTip = New DevExpress.XtraEditors.RadioGroup()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.cboObrJed = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GCKonta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVKonta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPeriod.SuspendLayout()
        CType(Me.LookUpValuta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCKonta
        '
        Me.GCKonta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCKonta.Location = New System.Drawing.Point(6, 12)
        Me.GCKonta.MainView = Me.GVKonta
        Me.GCKonta.Name = "GCKonta"
        Me.GCKonta.Size = New System.Drawing.Size(464, 182)
        Me.GCKonta.TabIndex = 1
        Me.GCKonta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVKonta})
        '
        'GVKonta
        '
        Me.GVKonta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKonto, Me.colOpisKonta})
        Me.GVKonta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVKonta.GridControl = Me.GCKonta
        Me.GVKonta.Name = "GVKonta"
        Me.GVKonta.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVKonta.OptionsCustomization.AllowGroup = False
        Me.GVKonta.OptionsFilter.AllowFilterEditor = False
        Me.GVKonta.OptionsNavigation.UseTabKey = False
        Me.GVKonta.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVKonta.OptionsView.ShowGroupPanel = False
        Me.GVKonta.OptionsView.ShowIndicator = False
        '
        'colKonto
        '
        Me.colKonto.FieldName = "K_KONTO"
        Me.colKonto.Name = "colKonto"
        Me.colKonto.OptionsColumn.AllowEdit = False
        Me.colKonto.OptionsColumn.AllowFocus = False
        Me.colKonto.OptionsColumn.FixedWidth = True
        Me.colKonto.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colKonto.Visible = True
        Me.colKonto.VisibleIndex = 0
        '
        'colOpisKonta
        '
        Me.colOpisKonta.FieldName = "K_OPISKONTA"
        Me.colOpisKonta.Name = "colOpisKonta"
        Me.colOpisKonta.OptionsColumn.AllowEdit = False
        Me.colOpisKonta.OptionsColumn.AllowFocus = False
        Me.colOpisKonta.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOpisKonta.Visible = True
        Me.colOpisKonta.VisibleIndex = 1
        Me.colOpisKonta.Width = 387
        '
        'GCPeriod
        '
        Me.GCPeriod.Controls.Add(Me.lblValuta)
        Me.GCPeriod.Controls.Add(Me.LookUpValuta)
        Me.GCPeriod.Controls.Add(Me.cboPeriodi)
        Me.GCPeriod.Controls.Add(Me.deOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblDoDatuma)
        Me.GCPeriod.Controls.Add(Me.deDodatuma)
        Me.GCPeriod.Location = New System.Drawing.Point(6, 200)
        Me.GCPeriod.Name = "GCPeriod"
        Me.GCPeriod.Size = New System.Drawing.Size(303, 119)
        Me.GCPeriod.TabIndex = 2
        Me.GCPeriod.TabStop = True
        Me.GCPeriod.Text = "GCPeriod"
        '
        'lblValuta
        '
        Me.lblValuta.Location = New System.Drawing.Point(33, 90)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Size = New System.Drawing.Size(40, 13)
        Me.lblValuta.TabIndex = 29
        Me.lblValuta.Text = "lblValuta"
        '
        'LookUpValuta
        '
        Me.LookUpValuta.EnterMoveNextControl = True
        Me.LookUpValuta.Location = New System.Drawing.Point(109, 87)
        Me.LookUpValuta.Name = "LookUpValuta"
        Me.LookUpValuta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpValuta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpValuta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpValuta.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LookUpValuta.Properties.NullText = ""
        Me.LookUpValuta.Properties.ShowFooter = False
        Me.LookUpValuta.Properties.ShowHeader = False
        Me.LookUpValuta.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpValuta.Size = New System.Drawing.Size(126, 20)
        Me.LookUpValuta.TabIndex = 30
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(241, 33)
        Me.cboPeriodi.Name = "cboPeriodi"
        Me.cboPeriodi.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboPeriodi.Properties.Appearance.Options.UseBackColor = True
        Me.cboPeriodi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboPeriodi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPeriodi.Properties.DropDownRows = 8
        Me.cboPeriodi.Size = New System.Drawing.Size(18, 18)
        Me.cboPeriodi.TabIndex = 4
        Me.cboPeriodi.TabStop = False
        '
        'deOdDatuma
        '
        Me.deOdDatuma.EditValue = Nothing
        Me.deOdDatuma.EnterMoveNextControl = True
        Me.deOdDatuma.Location = New System.Drawing.Point(109, 35)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 56, 47, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(126, 20)
        Me.deOdDatuma.TabIndex = 1
        '
        'lblOdDatuma
        '
        Me.lblOdDatuma.Location = New System.Drawing.Point(33, 38)
        Me.lblOdDatuma.Name = "lblOdDatuma"
        Me.lblOdDatuma.Size = New System.Drawing.Size(54, 13)
        Me.lblOdDatuma.TabIndex = 0
        Me.lblOdDatuma.Text = "Od Datuma"
        '
        'lblDoDatuma
        '
        Me.lblDoDatuma.Location = New System.Drawing.Point(33, 64)
        Me.lblDoDatuma.Name = "lblDoDatuma"
        Me.lblDoDatuma.Size = New System.Drawing.Size(53, 13)
        Me.lblDoDatuma.TabIndex = 2
        Me.lblDoDatuma.Text = "Do Datuma"
        '
        'deDodatuma
        '
        Me.deDodatuma.EditValue = Nothing
        Me.deDodatuma.EnterMoveNextControl = True
        Me.deDodatuma.Location = New System.Drawing.Point(109, 61)
        Me.deDodatuma.Name = "deDodatuma"
        Me.deDodatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDodatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDodatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDodatuma.Properties.Mask.EditMask = ""
        Me.deDodatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDodatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDodatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 56, 57, 0)
        Me.deDodatuma.Size = New System.Drawing.Size(126, 20)
        Me.deDodatuma.TabIndex = 3
        '
        'rgTip
        '
        Me.rgTip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgTip.EditValue = CType(0, Short)
        Me.rgTip.EnterMoveNextControl = True
        Me.rgTip.Location = New System.Drawing.Point(315, 200)
        Me.rgTip.Name = "rgTip"
        Me.rgTip.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgTip.Properties.Appearance.Options.UseBackColor = True
        Me.rgTip.Properties.Columns = 1
        Me.rgTip.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "po sklad"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "po dans")})
        Me.rgTip.Size = New System.Drawing.Size(155, 65)
        Me.rgTip.TabIndex = 4
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(6, 325)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(374, 325)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 6
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'cboObrJed
        '
        Me.cboObrJed.EnterMoveNextControl = True
        Me.cboObrJed.Location = New System.Drawing.Point(315, 290)
        Me.cboObrJed.Name = "cboObrJed"
        Me.cboObrJed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboObrJed.Properties.NullText = ""
        Me.cboObrJed.Properties.ShowFooter = False
        Me.cboObrJed.Properties.ShowHeader = False
        Me.cboObrJed.Size = New System.Drawing.Size(155, 20)
        Me.cboObrJed.TabIndex = 27
        '
        'lblObrJed
        '
        Me.lblObrJed.Location = New System.Drawing.Point(315, 272)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 28
        Me.lblObrJed.Text = "lblObrJed"
        '
        'GKUpitnaBlagajna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(482, 369)
        Me.Controls.Add(Me.lblObrJed)
        Me.Controls.Add(Me.cboObrJed)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.rgTip)
        Me.Controls.Add(Me.GCPeriod)
        Me.Controls.Add(Me.GCKonta)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKUpitnaBlagajna"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKUpitnaBlagajna"
        CType(Me.GCKonta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVKonta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPeriod.ResumeLayout(False)
        Me.GCPeriod.PerformLayout()
        CType(Me.LookUpValuta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GCKonta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVKonta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colKonto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOpisKonta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCPeriod As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents rgTip As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboObrJed As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpValuta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblValuta As DevExpress.XtraEditors.LabelControl
End Class
