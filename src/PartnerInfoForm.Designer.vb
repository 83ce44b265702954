<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PartnerInfoForm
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblDSal = New DevExpress.XtraEditors.LabelControl()
        Me.lblDPot = New DevExpress.XtraEditors.LabelControl()
        Me.lblDDug = New DevExpress.XtraEditors.LabelControl()
        Me.lblKSal = New DevExpress.XtraEditors.LabelControl()
        Me.lblKPot = New DevExpress.XtraEditors.LabelControl()
        Me.lblKDug = New DevExpress.XtraEditors.LabelControl()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.lblKaoDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.lblKaoKupac = New DevExpress.XtraEditors.LabelControl()
        Me.lblSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.lblUplate = New DevExpress.XtraEditors.LabelControl()
        Me.lblRacuni = New DevExpress.XtraEditors.LabelControl()
        Me.btnZatvori = New DevExpress.XtraEditors.SimpleButton()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl4 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl5 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SeparatorControl5)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl4)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl3)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl2)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl1)
        Me.PanelControl1.Controls.Add(Me.lblDSal)
        Me.PanelControl1.Controls.Add(Me.lblDPot)
        Me.PanelControl1.Controls.Add(Me.lblDDug)
        Me.PanelControl1.Controls.Add(Me.lblKSal)
        Me.PanelControl1.Controls.Add(Me.lblKPot)
        Me.PanelControl1.Controls.Add(Me.lblKDug)
        Me.PanelControl1.Controls.Add(Me.lblTip)
        Me.PanelControl1.Controls.Add(Me.lblKaoDobavljac)
        Me.PanelControl1.Controls.Add(Me.lblKaoKupac)
        Me.PanelControl1.Controls.Add(Me.lblSaldo)
        Me.PanelControl1.Controls.Add(Me.lblUplate)
        Me.PanelControl1.Controls.Add(Me.lblRacuni)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(446, 144)
        Me.PanelControl1.TabIndex = 1
        '
        'lblDSal
        '
        Me.lblDSal.Appearance.Options.UseTextOptions = True
        Me.lblDSal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDSal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDSal.Location = New System.Drawing.Point(349, 82)
        Me.lblDSal.Name = "lblDSal"
        Me.lblDSal.Size = New System.Drawing.Size(84, 13)
        Me.lblDSal.TabIndex = 20
        Me.lblDSal.Text = "999.999.999,00"
        '
        'lblDPot
        '
        Me.lblDPot.Appearance.Options.UseTextOptions = True
        Me.lblDPot.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDPot.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDPot.Location = New System.Drawing.Point(248, 82)
        Me.lblDPot.Name = "lblDPot"
        Me.lblDPot.Size = New System.Drawing.Size(84, 13)
        Me.lblDPot.TabIndex = 19
        Me.lblDPot.Text = "999.999.999,00"
        '
        'lblDDug
        '
        Me.lblDDug.Appearance.Options.UseTextOptions = True
        Me.lblDDug.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDDug.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDDug.Location = New System.Drawing.Point(146, 82)
        Me.lblDDug.Name = "lblDDug"
        Me.lblDDug.Size = New System.Drawing.Size(88, 13)
        Me.lblDDug.TabIndex = 18
        Me.lblDDug.Text = "999.999.999,00"
        '
        'lblKSal
        '
        Me.lblKSal.Appearance.Options.UseTextOptions = True
        Me.lblKSal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblKSal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblKSal.Location = New System.Drawing.Point(349, 47)
        Me.lblKSal.Name = "lblKSal"
        Me.lblKSal.Size = New System.Drawing.Size(84, 13)
        Me.lblKSal.TabIndex = 17
        Me.lblKSal.Text = "999.999.999,00"
        '
        'lblKPot
        '
        Me.lblKPot.Appearance.Options.UseTextOptions = True
        Me.lblKPot.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblKPot.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblKPot.Location = New System.Drawing.Point(248, 47)
        Me.lblKPot.Name = "lblKPot"
        Me.lblKPot.Size = New System.Drawing.Size(84, 13)
        Me.lblKPot.TabIndex = 16
        Me.lblKPot.Text = "999.999.999,00"
        '
        'lblKDug
        '
        Me.lblKDug.Appearance.Options.UseTextOptions = True
        Me.lblKDug.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblKDug.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblKDug.Location = New System.Drawing.Point(146, 47)
        Me.lblKDug.Name = "lblKDug"
        Me.lblKDug.Size = New System.Drawing.Size(88, 13)
        Me.lblKDug.TabIndex = 15
        Me.lblKDug.Text = "999.999.999,00"
        '
        'lblTip
        '
        Me.lblTip.Location = New System.Drawing.Point(12, 121)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(24, 13)
        Me.lblTip.TabIndex = 14
        Me.lblTip.Text = "lblTip"
        '
        'lblKaoDobavljac
        '
        Me.lblKaoDobavljac.Location = New System.Drawing.Point(12, 82)
        Me.lblKaoDobavljac.Name = "lblKaoDobavljac"
        Me.lblKaoDobavljac.Size = New System.Drawing.Size(75, 13)
        Me.lblKaoDobavljac.TabIndex = 13
        Me.lblKaoDobavljac.Text = "lblKaoDobavljac"
        '
        'lblKaoKupac
        '
        Me.lblKaoKupac.Location = New System.Drawing.Point(12, 47)
        Me.lblKaoKupac.Name = "lblKaoKupac"
        Me.lblKaoKupac.Size = New System.Drawing.Size(57, 13)
        Me.lblKaoKupac.TabIndex = 12
        Me.lblKaoKupac.Text = "lblKaoKupac"
        '
        'lblSaldo
        '
        Me.lblSaldo.Location = New System.Drawing.Point(377, 14)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(25, 13)
        Me.lblSaldo.TabIndex = 11
        Me.lblSaldo.Text = "saldo"
        '
        'lblUplate
        '
        Me.lblUplate.Location = New System.Drawing.Point(273, 14)
        Me.lblUplate.Name = "lblUplate"
        Me.lblUplate.Size = New System.Drawing.Size(30, 13)
        Me.lblUplate.TabIndex = 2
        Me.lblUplate.Text = "uplate"
        '
        'lblRacuni
        '
        Me.lblRacuni.Location = New System.Drawing.Point(168, 14)
        Me.lblRacuni.Name = "lblRacuni"
        Me.lblRacuni.Size = New System.Drawing.Size(29, 13)
        Me.lblRacuni.TabIndex = 1
        Me.lblRacuni.Text = "racuni"
        '
        'btnZatvori
        '
        Me.btnZatvori.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnZatvori.Appearance.Options.UseTextOptions = True
        Me.btnZatvori.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnZatvori.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZatvori.Location = New System.Drawing.Point(194, 168)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(96, 32)
        Me.btnZatvori.TabIndex = 10
        Me.btnZatvori.Text = "zatvori"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.LineColor = System.Drawing.Color.Black
        Me.SeparatorControl1.Location = New System.Drawing.Point(10, 34)
        Me.SeparatorControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(424, 1)
        Me.SeparatorControl1.TabIndex = 21
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.LineColor = System.Drawing.Color.Black
        Me.SeparatorControl2.Location = New System.Drawing.Point(10, 68)
        Me.SeparatorControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl2.Size = New System.Drawing.Size(424, 1)
        Me.SeparatorControl2.TabIndex = 22
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.LineAlignment = DevExpress.XtraEditors.Alignment.Near
        Me.SeparatorControl3.LineColor = System.Drawing.Color.Black
        Me.SeparatorControl3.LineOrientation = System.Windows.Forms.Orientation.Vertical
        Me.SeparatorControl3.Location = New System.Drawing.Point(140, 8)
        Me.SeparatorControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl3.Size = New System.Drawing.Size(1, 97)
        Me.SeparatorControl3.TabIndex = 23
        '
        'SeparatorControl4
        '
        Me.SeparatorControl4.LineAlignment = DevExpress.XtraEditors.Alignment.Near
        Me.SeparatorControl4.LineColor = System.Drawing.Color.Black
        Me.SeparatorControl4.LineOrientation = System.Windows.Forms.Orientation.Vertical
        Me.SeparatorControl4.Location = New System.Drawing.Point(240, 8)
        Me.SeparatorControl4.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl4.Name = "SeparatorControl4"
        Me.SeparatorControl4.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl4.Size = New System.Drawing.Size(1, 97)
        Me.SeparatorControl4.TabIndex = 24
        '
        'SeparatorControl5
        '
        Me.SeparatorControl5.LineAlignment = DevExpress.XtraEditors.Alignment.Near
        Me.SeparatorControl5.LineColor = System.Drawing.Color.Black
        Me.SeparatorControl5.LineOrientation = System.Windows.Forms.Orientation.Vertical
        Me.SeparatorControl5.Location = New System.Drawing.Point(340, 8)
        Me.SeparatorControl5.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl5.Name = "SeparatorControl5"
        Me.SeparatorControl5.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl5.Size = New System.Drawing.Size(1, 97)
        Me.SeparatorControl5.TabIndex = 25
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Lime
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(22, 196)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(379, 13)
        Me.LabelControl1.TabIndex = 28
        Me.LabelControl1.Text = "ovdje postoje linije - SeparatorControl koje se vide samo u runtime jer su tanke"
        Me.LabelControl1.Visible = False
        '
        'PartnerInfoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 212)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnZatvori)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PartnerInfoForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PartnerInfoForm"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnZatvori As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKaoDobavljac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKaoKupac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSaldo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUplate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRacuni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDSal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDPot As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDDug As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKSal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKPot As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKDug As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl4 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl3 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl5 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
