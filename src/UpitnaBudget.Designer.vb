<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpitnaBudget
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
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblDoDatum = New DevExpress.XtraEditors.LabelControl
        Me.deDoDatum = New DevExpress.XtraEditors.DateEdit
        Me.lblOdDatum = New DevExpress.XtraEditors.LabelControl
        Me.deOdDatum = New DevExpress.XtraEditors.DateEdit
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton
        Me.GCObrJed = New DevExpress.XtraGrid.GridControl
        Me.gViewObrJed = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colOJ_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOJ_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOJ_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ceObracunske = New DevExpress.XtraEditors.CheckEdit
        Me.ceBezZAKK = New DevExpress.XtraEditors.CheckEdit
        Me.RG = New DevExpress.XtraEditors.RadioGroup
        Me.ceDrugiJezik = New DevExpress.XtraEditors.CheckEdit
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCObrJed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gViewObrJed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceObracunske.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBezZAKK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDrugiJezik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(267, 13)
        Me.cboPeriodi.Name = "cboPeriodi"
        Me.cboPeriodi.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboPeriodi.Properties.Appearance.Options.UseBackColor = True
        Me.cboPeriodi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboPeriodi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPeriodi.Properties.DropDownRows = 8
        Me.cboPeriodi.Size = New System.Drawing.Size(18, 18)
        Me.cboPeriodi.TabIndex = 28
        Me.cboPeriodi.TabStop = False
        '
        'lblDoDatum
        '
        Me.lblDoDatum.Location = New System.Drawing.Point(36, 41)
        Me.lblDoDatum.Name = "lblDoDatum"
        Me.lblDoDatum.Size = New System.Drawing.Size(54, 13)
        Me.lblDoDatum.TabIndex = 26
        Me.lblDoDatum.Text = "lblDoDatum"
        '
        'deDoDatum
        '
        Me.deDoDatum.EditValue = Nothing
        Me.deDoDatum.EnterMoveNextControl = True
        Me.deDoDatum.Location = New System.Drawing.Point(135, 38)
        Me.deDoDatum.Name = "deDoDatum"
        Me.deDoDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDoDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDoDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDoDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDoDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDoDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDoDatum.Properties.Mask.EditMask = ""
        Me.deDoDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDoDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDoDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 1, 33, 0)
        Me.deDoDatum.Size = New System.Drawing.Size(126, 20)
        Me.deDoDatum.TabIndex = 27
        '
        'lblOdDatum
        '
        Me.lblOdDatum.Location = New System.Drawing.Point(36, 15)
        Me.lblOdDatum.Name = "lblOdDatum"
        Me.lblOdDatum.Size = New System.Drawing.Size(55, 13)
        Me.lblOdDatum.TabIndex = 24
        Me.lblOdDatum.Text = "lblOdDatum"
        '
        'deOdDatum
        '
        Me.deOdDatum.EditValue = Nothing
        Me.deOdDatum.EnterMoveNextControl = True
        Me.deOdDatum.Location = New System.Drawing.Point(135, 12)
        Me.deOdDatum.Name = "deOdDatum"
        Me.deOdDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deOdDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deOdDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatum.Properties.Mask.EditMask = ""
        Me.deOdDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 1, 22, 0)
        Me.deOdDatum.Size = New System.Drawing.Size(126, 20)
        Me.deOdDatum.TabIndex = 25
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 345)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 30
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(247, 345)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 29
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'GCObrJed
        '
        Me.GCObrJed.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCObrJed.Enabled = False
        Me.GCObrJed.Location = New System.Drawing.Point(12, 142)
        Me.GCObrJed.MainView = Me.gViewObrJed
        Me.GCObrJed.Name = "GCObrJed"
        Me.GCObrJed.Size = New System.Drawing.Size(331, 194)
        Me.GCObrJed.TabIndex = 31
        Me.GCObrJed.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gViewObrJed})
        '
        'gViewObrJed
        '
        Me.gViewObrJed.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOJ_ID, Me.colOJ_NAZIV, Me.colOJ_PLUKASE})
        Me.gViewObrJed.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gViewObrJed.GridControl = Me.GCObrJed
        Me.gViewObrJed.Name = "gViewObrJed"
        Me.gViewObrJed.OptionsBehavior.FocusLeaveOnTab = True
        Me.gViewObrJed.OptionsCustomization.AllowGroup = False
        Me.gViewObrJed.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gViewObrJed.OptionsMenu.EnableGroupPanelMenu = False
        Me.gViewObrJed.OptionsNavigation.UseTabKey = False
        Me.gViewObrJed.OptionsView.ShowAutoFilterRow = True
        Me.gViewObrJed.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gViewObrJed.OptionsView.ShowGroupPanel = False
        Me.gViewObrJed.OptionsView.ShowIndicator = False
        '
        'colOJ_ID
        '
        Me.colOJ_ID.FieldName = "OJ_ID"
        Me.colOJ_ID.Name = "colOJ_ID"
        Me.colOJ_ID.OptionsColumn.AllowEdit = False
        Me.colOJ_ID.OptionsColumn.AllowFocus = False
        Me.colOJ_ID.OptionsColumn.FixedWidth = True
        Me.colOJ_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOJ_ID.Visible = True
        Me.colOJ_ID.VisibleIndex = 0
        Me.colOJ_ID.Width = 100
        '
        'colOJ_NAZIV
        '
        Me.colOJ_NAZIV.FieldName = "OJ_NAZIV"
        Me.colOJ_NAZIV.Name = "colOJ_NAZIV"
        Me.colOJ_NAZIV.OptionsColumn.AllowEdit = False
        Me.colOJ_NAZIV.OptionsColumn.AllowFocus = False
        Me.colOJ_NAZIV.OptionsColumn.FixedWidth = True
        Me.colOJ_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOJ_NAZIV.Visible = True
        Me.colOJ_NAZIV.VisibleIndex = 1
        Me.colOJ_NAZIV.Width = 340
        '
        'colOJ_PLUKASE
        '
        Me.colOJ_PLUKASE.FieldName = "OJ_PLUKASE"
        Me.colOJ_PLUKASE.Name = "colOJ_PLUKASE"
        Me.colOJ_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colOJ_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colOJ_PLUKASE.OptionsColumn.ShowInCustomizationForm = False
        '
        'ceObracunske
        '
        Me.ceObracunske.Location = New System.Drawing.Point(12, 64)
        Me.ceObracunske.Name = "ceObracunske"
        Me.ceObracunske.Properties.Caption = "ceObracunske"
        Me.ceObracunske.Size = New System.Drawing.Size(181, 20)
        Me.ceObracunske.TabIndex = 32
        '
        'ceBezZAKK
        '
        Me.ceBezZAKK.Location = New System.Drawing.Point(12, 89)
        Me.ceBezZAKK.Name = "ceBezZAKK"
        Me.ceBezZAKK.Properties.Caption = "ceBezZAKK"
        Me.ceBezZAKK.Size = New System.Drawing.Size(181, 20)
        Me.ceBezZAKK.TabIndex = 33
        '
        'RG
        '
        Me.RG.EditValue = CType(0, Short)
        Me.RG.Location = New System.Drawing.Point(198, 70)
        Me.RG.Name = "RG"
        Me.RG.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RG.Properties.Appearance.Options.UseBackColor = True
        Me.RG.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "izv"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "pregled")})
        Me.RG.Size = New System.Drawing.Size(144, 57)
        Me.RG.TabIndex = 34
        '
        'ceDrugiJezik
        '
        Me.ceDrugiJezik.Location = New System.Drawing.Point(12, 117)
        Me.ceDrugiJezik.Name = "ceDrugiJezik"
        Me.ceDrugiJezik.Properties.Caption = "ceDrugiJezik"
        Me.ceDrugiJezik.Size = New System.Drawing.Size(181, 20)
        Me.ceDrugiJezik.TabIndex = 35
        '
        'UpitnaBudget
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(355, 389)
        Me.Controls.Add(Me.ceDrugiJezik)
        Me.Controls.Add(Me.RG)
        Me.Controls.Add(Me.ceBezZAKK)
        Me.Controls.Add(Me.ceObracunske)
        Me.Controls.Add(Me.GCObrJed)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.cboPeriodi)
        Me.Controls.Add(Me.lblDoDatum)
        Me.Controls.Add(Me.deDoDatum)
        Me.Controls.Add(Me.lblOdDatum)
        Me.Controls.Add(Me.deOdDatum)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UpitnaBudget"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UpitnaBudget"
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCObrJed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gViewObrJed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceObracunske.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBezZAKK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDrugiJezik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblDoDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCObrJed As DevExpress.XtraGrid.GridControl
    Friend WithEvents gViewObrJed As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colOJ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOJ_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOJ_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceObracunske As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceBezZAKK As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RG As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ceDrugiJezik As DevExpress.XtraEditors.CheckEdit
End Class
