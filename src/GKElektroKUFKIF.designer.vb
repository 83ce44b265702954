Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKElektroKUFKIF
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKElektroKUFKIF))
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.cboMjesec = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboGodinaOd = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblGodina = New DevExpress.XtraEditors.LabelControl()
        Me.lblMjesec = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTD = New DevExpress.XtraEditors.TextEdit()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.Grupa = New DevExpress.XtraEditors.RadioGroup()
        Me.lblRBR = New DevExpress.XtraEditors.LabelControl()
        Me.txtRBR = New DevExpress.XtraEditors.TextEdit()
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.chkResetRBR = New DevExpress.XtraEditors.CheckEdit()
        Me.PrintPodZbir = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGodinaOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtTD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRBR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkResetRBR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintPodZbir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(65, 263)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 16
        Me.lblDatum.Text = "lblDatum"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(185, 260)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Size = New System.Drawing.Size(134, 20)
        Me.deDatum.TabIndex = 3
        '
        'cboMjesec
        '
        Me.cboMjesec.EnterMoveNextControl = True
        Me.cboMjesec.Location = New System.Drawing.Point(185, 208)
        Me.cboMjesec.Name = "cboMjesec"
        Me.cboMjesec.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboMjesec.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboMjesec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMjesec.Properties.DropDownRows = 12
        Me.cboMjesec.Properties.ImmediatePopup = True
        Me.cboMjesec.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboMjesec.Size = New System.Drawing.Size(134, 20)
        Me.cboMjesec.TabIndex = 1
        '
        'cboGodinaOd
        '
        Me.cboGodinaOd.EnterMoveNextControl = True
        Me.cboGodinaOd.Location = New System.Drawing.Point(185, 234)
        Me.cboGodinaOd.Name = "cboGodinaOd"
        Me.cboGodinaOd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboGodinaOd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboGodinaOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodinaOd.Properties.DropDownRows = 16
        Me.cboGodinaOd.Properties.ImmediatePopup = True
        Me.cboGodinaOd.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboGodinaOd.Size = New System.Drawing.Size(134, 20)
        Me.cboGodinaOd.TabIndex = 2
        '
        'lblGodina
        '
        Me.lblGodina.Location = New System.Drawing.Point(65, 237)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(32, 13)
        Me.lblGodina.TabIndex = 12
        Me.lblGodina.Text = "godina"
        '
        'lblMjesec
        '
        Me.lblMjesec.Location = New System.Drawing.Point(65, 211)
        Me.lblMjesec.Name = "lblMjesec"
        Me.lblMjesec.Size = New System.Drawing.Size(33, 13)
        Me.lblMjesec.TabIndex = 10
        Me.lblMjesec.Text = "mjesec"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Appearance.Options.UseTextOptions = True
        Me.btnOtkazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(8, 329)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 102
        Me.btnOtkazi.Text = "Otkazi"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExport.Location = New System.Drawing.Point(405, 329)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 101
        Me.btnExport.Text = "&Export"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Grupa)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 79)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(240, 117)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.TabStop = True
        Me.GroupControl1.Text = "Knjiga"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(147, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(17, 13)
        Me.LabelControl1.TabIndex = 112
        Me.LabelControl1.Text = "TD:"
        '
        'txtTD
        '
        Me.txtTD.EditValue = ""
        Me.txtTD.EnterMoveNextControl = True
        Me.txtTD.Location = New System.Drawing.Point(146, 45)
        Me.txtTD.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtTD.Name = "txtTD"
        Me.txtTD.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTD.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTD.Properties.MaxLength = 100
        Me.txtTD.Size = New System.Drawing.Size(81, 20)
        Me.txtTD.TabIndex = 112
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrint.Location = New System.Drawing.Point(146, 71)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(81, 35)
        Me.btnPrint.TabIndex = 111
        Me.btnPrint.Text = "Print"
        '
        'Grupa
        '
        Me.Grupa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grupa.EditValue = CType(1, Short)
        Me.Grupa.EnterMoveNextControl = True
        Me.Grupa.Location = New System.Drawing.Point(16, 24)
        Me.Grupa.Name = "Grupa"
        Me.Grupa.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Grupa.Properties.Appearance.Options.UseBackColor = True
        Me.Grupa.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Grupa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "KUF"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "KIF")})
        Me.Grupa.Size = New System.Drawing.Size(205, 76)
        Me.Grupa.TabIndex = 0
        '
        'lblRBR
        '
        Me.lblRBR.Location = New System.Drawing.Point(65, 289)
        Me.lblRBR.Name = "lblRBR"
        Me.lblRBR.Size = New System.Drawing.Size(30, 13)
        Me.lblRBR.TabIndex = 110
        Me.lblRBR.Text = "lblRBR"
        '
        'txtRBR
        '
        Me.txtRBR.EditValue = "01"
        Me.txtRBR.EnterMoveNextControl = True
        Me.txtRBR.Location = New System.Drawing.Point(185, 286)
        Me.txtRBR.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtRBR.Name = "txtRBR"
        Me.txtRBR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRBR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRBR.Properties.MaxLength = 100
        Me.txtRBR.Size = New System.Drawing.Size(134, 20)
        Me.txtRBR.TabIndex = 4
        '
        'SFD
        '
        Me.SFD.Title = "Export..."
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10)
        Me.lblTIP.Size = New System.Drawing.Size(508, 76)
        Me.lblTIP.TabIndex = 111
        Me.lblTIP.Text = resources.GetString("lblTIP.Text")
        '
        'chkResetRBR
        '
        Me.chkResetRBR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkResetRBR.EditValue = True
        Me.chkResetRBR.EnterMoveNextControl = True
        Me.chkResetRBR.Location = New System.Drawing.Point(185, 312)
        Me.chkResetRBR.Name = "chkResetRBR"
        Me.chkResetRBR.Properties.Caption = "Reset RBR"
        Me.chkResetRBR.Size = New System.Drawing.Size(83, 20)
        Me.chkResetRBR.TabIndex = 113
        '
        'PrintPodZbir
        '
        Me.PrintPodZbir.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintPodZbir.EditValue = CType(1, Short)
        Me.PrintPodZbir.EnterMoveNextControl = True
        Me.PrintPodZbir.Location = New System.Drawing.Point(5, 26)
        Me.PrintPodZbir.Name = "PrintPodZbir"
        Me.PrintPodZbir.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PrintPodZbir.Properties.Appearance.Options.UseBackColor = True
        Me.PrintPodZbir.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PrintPodZbir.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Bez Pod-Zbirova"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Pod-Zbir Vrsta Naloga"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "Pod-Zbir TD")})
        Me.PrintPodZbir.Size = New System.Drawing.Size(131, 80)
        Me.PrintPodZbir.TabIndex = 114
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.PrintPodZbir)
        Me.GroupControl2.Controls.Add(Me.txtTD)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.btnPrint)
        Me.GroupControl2.Location = New System.Drawing.Point(272, 79)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(235, 117)
        Me.GroupControl2.TabIndex = 115
        Me.GroupControl2.TabStop = True
        Me.GroupControl2.Text = "Printanje"
        '
        'GKElektroKUFKIF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(513, 373)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.chkResetRBR)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.lblRBR)
        Me.Controls.Add(Me.txtRBR)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.deDatum)
        Me.Controls.Add(Me.cboMjesec)
        Me.Controls.Add(Me.cboGodinaOd)
        Me.Controls.Add(Me.lblGodina)
        Me.Controls.Add(Me.lblMjesec)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKElektroKUFKIF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elektronski KUF/KIF"
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGodinaOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtTD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRBR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkResetRBR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintPodZbir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboMjesec As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboGodinaOd As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblGodina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMjesec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Grupa As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblRBR As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRBR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkResetRBR As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PrintPodZbir As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
End Class
