<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MALUpisBodova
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
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.lblNaIme = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaKarticu = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaKarticu = New DevExpress.XtraEditors.LabelControl()
        Me.btnUpis = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNapomena = New DevExpress.XtraEditors.TextEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.lblStanjeBodova = New DevExpress.XtraEditors.LabelControl()
        Me.ProgresStanja = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.ceBodovi = New DevExpress.XtraEditors.CalcEdit()
        Me.lblBrojBodova = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtNaKarticu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBodovi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTip
        '
        Me.lblTip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTip.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.lblTip.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTip.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTip.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTip.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTip.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTip.Location = New System.Drawing.Point(0, 0)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Padding = New System.Windows.Forms.Padding(10, 10, 30, 0)
        Me.lblTip.Size = New System.Drawing.Size(558, 67)
        Me.lblTip.TabIndex = 0
        Me.lblTip.Text = "jjjjjj"
        '
        'lblNaIme
        '
        Me.lblNaIme.Location = New System.Drawing.Point(321, 115)
        Me.lblNaIme.Name = "lblNaIme"
        Me.lblNaIme.Size = New System.Drawing.Size(41, 13)
        Me.lblNaIme.TabIndex = 3
        Me.lblNaIme.Text = "lblNaIme"
        '
        'txtNaKarticu
        '
        Me.txtNaKarticu.EditValue = ""
        Me.txtNaKarticu.EnterMoveNextControl = True
        Me.txtNaKarticu.Location = New System.Drawing.Point(134, 107)
        Me.txtNaKarticu.Name = "txtNaKarticu"
        Me.txtNaKarticu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNaKarticu.Properties.Appearance.Options.UseFont = True
        Me.txtNaKarticu.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaKarticu.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaKarticu.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNaKarticu.Properties.MaxLength = 20
        Me.txtNaKarticu.Size = New System.Drawing.Size(181, 26)
        Me.txtNaKarticu.TabIndex = 2
        '
        'lblNaKarticu
        '
        Me.lblNaKarticu.Location = New System.Drawing.Point(134, 88)
        Me.lblNaKarticu.Name = "lblNaKarticu"
        Me.lblNaKarticu.Size = New System.Drawing.Size(56, 13)
        Me.lblNaKarticu.TabIndex = 1
        Me.lblNaKarticu.Text = "lblNaKarticu"
        '
        'btnUpis
        '
        Me.btnUpis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpis.Appearance.Options.UseTextOptions = True
        Me.btnUpis.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnUpis.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnUpis.Location = New System.Drawing.Point(426, 325)
        Me.btnUpis.Name = "btnUpis"
        Me.btnUpis.Size = New System.Drawing.Size(115, 32)
        Me.btnUpis.TabIndex = 10
        Me.btnUpis.Text = "upis"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 325)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(115, 32)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "Izlaz"
        '
        'txtNapomena
        '
        Me.txtNapomena.EditValue = ""
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(134, 217)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNapomena.Properties.Appearance.Options.UseFont = True
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 100
        Me.txtNapomena.Size = New System.Drawing.Size(324, 26)
        Me.txtNapomena.TabIndex = 7
        '
        'lblNapomena
        '
        Me.lblNapomena.Location = New System.Drawing.Point(134, 198)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 6
        Me.lblNapomena.Text = "lblNapomena"
        '
        'lblStanjeBodova
        '
        Me.lblStanjeBodova.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStanjeBodova.Location = New System.Drawing.Point(134, 157)
        Me.lblStanjeBodova.Name = "lblStanjeBodova"
        Me.lblStanjeBodova.Size = New System.Drawing.Size(133, 19)
        Me.lblStanjeBodova.TabIndex = 4
        Me.lblStanjeBodova.Text = "lblStanjeBodova"
        '
        'ProgresStanja
        '
        Me.ProgresStanja.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgresStanja.Appearance.Options.UseBackColor = True
        Me.ProgresStanja.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ProgresStanja.AppearanceCaption.Options.UseFont = True
        Me.ProgresStanja.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProgresStanja.AppearanceDescription.Options.UseFont = True
        Me.ProgresStanja.AutoHeight = True
        Me.ProgresStanja.AutoWidth = True
        Me.ProgresStanja.Caption = "Pričekajte"
        Me.ProgresStanja.Description = "Stanje bodova..."
        Me.ProgresStanja.Location = New System.Drawing.Point(243, 150)
        Me.ProgresStanja.Name = "ProgresStanja"
        Me.ProgresStanja.Size = New System.Drawing.Size(120, 35)
        Me.ProgresStanja.TabIndex = 5
        Me.ProgresStanja.TabStop = False
        Me.ProgresStanja.Text = "učitavanje"
        Me.ProgresStanja.Visible = False
        '
        'ceBodovi
        '
        Me.ceBodovi.EnterMoveNextControl = True
        Me.ceBodovi.Location = New System.Drawing.Point(134, 278)
        Me.ceBodovi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ceBodovi.Name = "ceBodovi"
        Me.ceBodovi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceBodovi.Properties.Appearance.Options.UseFont = True
        Me.ceBodovi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.ceBodovi.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceBodovi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceBodovi.Properties.AppearanceFocused.Options.UseFont = True
        Me.ceBodovi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceBodovi.Properties.DisplayFormat.FormatString = "n2"
        Me.ceBodovi.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBodovi.Properties.EditFormat.FormatString = "n2"
        Me.ceBodovi.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBodovi.Properties.Mask.EditMask = "n2"
        Me.ceBodovi.Size = New System.Drawing.Size(181, 26)
        Me.ceBodovi.TabIndex = 9
        '
        'lblBrojBodova
        '
        Me.lblBrojBodova.Location = New System.Drawing.Point(134, 259)
        Me.lblBrojBodova.Name = "lblBrojBodova"
        Me.lblBrojBodova.Size = New System.Drawing.Size(65, 13)
        Me.lblBrojBodova.TabIndex = 8
        Me.lblBrojBodova.Text = "lblBrojBodova"
        '
        'MALUpisBodova
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 369)
        Me.Controls.Add(Me.lblBrojBodova)
        Me.Controls.Add(Me.ceBodovi)
        Me.Controls.Add(Me.ProgresStanja)
        Me.Controls.Add(Me.lblStanjeBodova)
        Me.Controls.Add(Me.lblNapomena)
        Me.Controls.Add(Me.txtNapomena)
        Me.Controls.Add(Me.btnUpis)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.lblNaIme)
        Me.Controls.Add(Me.txtNaKarticu)
        Me.Controls.Add(Me.lblNaKarticu)
        Me.Controls.Add(Me.lblTip)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MALUpisBodova"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MALUpisBodova"
        CType(Me.txtNaKarticu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBodovi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNaIme As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaKarticu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaKarticu As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnUpis As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStanjeBodova As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgresStanja As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents ceBodovi As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblBrojBodova As DevExpress.XtraEditors.LabelControl
End Class
