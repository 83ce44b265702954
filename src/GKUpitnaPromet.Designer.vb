<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKUpitnaPromet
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
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup()
        Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
        Me.chkPoNazivuSort = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPoNazivuSort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Appearance.Options.UseTextOptions = True
        Me.btnOtkazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 269)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 6
        Me.btnOtkazi.Text = "Otkazi"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(246, 269)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 5
        Me.btnPrintaj.Text = "Printaj"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.chkPoNazivuSort)
        Me.GroupControl1.Controls.Add(Me.RadioGroup1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(330, 196)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "GroupControl1"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.EnterMoveNextControl = True
        Me.RadioGroup1.Location = New System.Drawing.Point(20, 24)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "svi(a z)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "svi (top)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "svi (duguje)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "otvoreni (a z)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "otvoreni (top)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(5, Short), "otvoreni (duguje)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6, Short), "pretplata (pdv)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(7, Short), "pretplata (ne pdv)")})
        Me.RadioGroup1.Size = New System.Drawing.Size(287, 167)
        Me.RadioGroup1.TabIndex = 0
        '
        'RadioGroup2
        '
        Me.RadioGroup2.EnterMoveNextControl = True
        Me.RadioGroup2.Location = New System.Drawing.Point(12, 212)
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGroup2.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "tekuca godina"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "sve godine"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "stanje na dan")})
        Me.RadioGroup2.Size = New System.Drawing.Size(330, 22)
        Me.RadioGroup2.TabIndex = 2
        '
        'deDodatuma
        '
        Me.deDodatuma.EditValue = Nothing
        Me.deDodatuma.EnterMoveNextControl = True
        Me.deDodatuma.Location = New System.Drawing.Point(246, 240)
        Me.deDodatuma.Name = "deDodatuma"
        Me.deDodatuma.Properties.Appearance.Options.UseTextOptions = True
        Me.deDodatuma.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDodatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDodatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDodatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDodatuma.Properties.Mask.EditMask = ""
        Me.deDodatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDodatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDodatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 42, 35, 0)
        Me.deDodatuma.Size = New System.Drawing.Size(96, 20)
        Me.deDodatuma.TabIndex = 3
        Me.deDodatuma.Visible = False
        '
        'chkPoNazivuSort
        '
        Me.chkPoNazivuSort.EnterMoveNextControl = True
        Me.chkPoNazivuSort.Location = New System.Drawing.Point(169, 28)
        Me.chkPoNazivuSort.Name = "chkPoNazivuSort"
        Me.chkPoNazivuSort.Properties.Caption = "(a z po nazivu"
        Me.chkPoNazivuSort.Size = New System.Drawing.Size(138, 19)
        Me.chkPoNazivuSort.TabIndex = 1
        '
        'GKUpitnaPromet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(354, 309)
        Me.Controls.Add(Me.deDodatuma)
        Me.Controls.Add(Me.RadioGroup2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnPrintaj)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKUpitnaPromet"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKUpitnaPromet"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPoNazivuSort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RadioGroup2 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkPoNazivuSort As DevExpress.XtraEditors.CheckEdit
End Class
