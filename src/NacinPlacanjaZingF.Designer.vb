<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NacinPlacanjaZingF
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NacinPlacanjaZingF))
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.txtServer = New DevExpress.XtraEditors.TextEdit()
        Me.lblServer = New DevExpress.XtraEditors.LabelControl()
        Me.txtPIN = New DevExpress.XtraEditors.TextEdit()
        Me.lblPIN = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPromjenaPIN = New DevExpress.XtraEditors.SimpleButton()
        Me.GCPromjenaPIN = New DevExpress.XtraEditors.GroupControl()
        Me.txtNoviPin = New DevExpress.XtraEditors.TextEdit()
        Me.lblNoviPIN = New DevExpress.XtraEditors.LabelControl()
        Me.txtStariPIN = New DevExpress.XtraEditors.TextEdit()
        Me.lblStatiPIN = New DevExpress.XtraEditors.LabelControl()
        Me.btnGenerisiPOSQR = New DevExpress.XtraEditors.SimpleButton()
        Me.chkPOSQR = New DevExpress.XtraEditors.CheckEdit()
        Me.txtKorisnickoIme = New DevExpress.XtraEditors.TextEdit()
        Me.lblKorisnickoIme = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPIN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPromjenaPIN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPromjenaPIN.SuspendLayout()
        CType(Me.txtNoviPin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStariPIN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPOSQR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKorisnickoIme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTip
        '
        Me.lblTip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTip.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.lblTip.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTip.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTip.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTip.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTip.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTip.Location = New System.Drawing.Point(0, 0)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTip.Size = New System.Drawing.Size(552, 80)
        Me.lblTip.TabIndex = 0
        Me.lblTip.Text = "Ovdje definirate postavke za OPA način plaćanja. Definirane postavke vrijede samo" &
    " na ovom računaru i za servis registrovan za ovo POS mjesto."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(473, 8)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 1
        '
        'txtServer
        '
        Me.txtServer.EnterMoveNextControl = True
        Me.txtServer.Location = New System.Drawing.Point(108, 122)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtServer.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtServer.Size = New System.Drawing.Size(429, 20)
        Me.txtServer.TabIndex = 4
        '
        'lblServer
        '
        Me.lblServer.Location = New System.Drawing.Point(15, 125)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(32, 13)
        Me.lblServer.TabIndex = 2
        Me.lblServer.Text = "Server"
        '
        'txtPIN
        '
        Me.txtPIN.EnterMoveNextControl = True
        Me.txtPIN.Location = New System.Drawing.Point(108, 174)
        Me.txtPIN.Name = "txtPIN"
        Me.txtPIN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPIN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPIN.Properties.MaxLength = 6
        Me.txtPIN.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPIN.Size = New System.Drawing.Size(429, 20)
        Me.txtPIN.TabIndex = 8
        '
        'lblPIN
        '
        Me.lblPIN.Location = New System.Drawing.Point(15, 176)
        Me.lblPIN.Name = "lblPIN"
        Me.lblPIN.Size = New System.Drawing.Size(17, 13)
        Me.lblPIN.TabIndex = 7
        Me.lblPIN.Text = "PIN"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(65, 125)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "https://"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 237)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 13
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Options.UseTextOptions = True
        Me.btnSnimi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSnimi.Location = New System.Drawing.Point(441, 237)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 10
        Me.btnSnimi.Text = "sniMi"
        '
        'btnPromjenaPIN
        '
        Me.btnPromjenaPIN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPromjenaPIN.Appearance.Options.UseTextOptions = True
        Me.btnPromjenaPIN.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPromjenaPIN.Location = New System.Drawing.Point(311, 237)
        Me.btnPromjenaPIN.Name = "btnPromjenaPIN"
        Me.btnPromjenaPIN.Size = New System.Drawing.Size(96, 32)
        Me.btnPromjenaPIN.TabIndex = 11
        Me.btnPromjenaPIN.Text = "promjena pin"
        '
        'GCPromjenaPIN
        '
        Me.GCPromjenaPIN.Controls.Add(Me.txtNoviPin)
        Me.GCPromjenaPIN.Controls.Add(Me.lblNoviPIN)
        Me.GCPromjenaPIN.Controls.Add(Me.txtStariPIN)
        Me.GCPromjenaPIN.Controls.Add(Me.lblStatiPIN)
        Me.GCPromjenaPIN.Location = New System.Drawing.Point(12, 95)
        Me.GCPromjenaPIN.Name = "GCPromjenaPIN"
        Me.GCPromjenaPIN.Size = New System.Drawing.Size(526, 129)
        Me.GCPromjenaPIN.TabIndex = 7
        Me.GCPromjenaPIN.Text = "Promjena PIN-a"
        Me.GCPromjenaPIN.Visible = False
        '
        'txtNoviPin
        '
        Me.txtNoviPin.EnterMoveNextControl = True
        Me.txtNoviPin.Location = New System.Drawing.Point(202, 72)
        Me.txtNoviPin.Name = "txtNoviPin"
        Me.txtNoviPin.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNoviPin.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNoviPin.Properties.MaxLength = 6
        Me.txtNoviPin.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNoviPin.Size = New System.Drawing.Size(143, 20)
        Me.txtNoviPin.TabIndex = 13
        '
        'lblNoviPIN
        '
        Me.lblNoviPIN.Location = New System.Drawing.Point(132, 75)
        Me.lblNoviPIN.Name = "lblNoviPIN"
        Me.lblNoviPIN.Size = New System.Drawing.Size(38, 13)
        Me.lblNoviPIN.TabIndex = 12
        Me.lblNoviPIN.Text = "NoviPIN"
        '
        'txtStariPIN
        '
        Me.txtStariPIN.EnterMoveNextControl = True
        Me.txtStariPIN.Location = New System.Drawing.Point(202, 37)
        Me.txtStariPIN.Name = "txtStariPIN"
        Me.txtStariPIN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtStariPIN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtStariPIN.Properties.MaxLength = 6
        Me.txtStariPIN.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtStariPIN.Size = New System.Drawing.Size(143, 20)
        Me.txtStariPIN.TabIndex = 11
        '
        'lblStatiPIN
        '
        Me.lblStatiPIN.Location = New System.Drawing.Point(132, 40)
        Me.lblStatiPIN.Name = "lblStatiPIN"
        Me.lblStatiPIN.Size = New System.Drawing.Size(42, 13)
        Me.lblStatiPIN.TabIndex = 10
        Me.lblStatiPIN.Text = "Stari PIN"
        '
        'btnGenerisiPOSQR
        '
        Me.btnGenerisiPOSQR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGenerisiPOSQR.Appearance.Options.UseTextOptions = True
        Me.btnGenerisiPOSQR.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnGenerisiPOSQR.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnGenerisiPOSQR.Location = New System.Drawing.Point(131, 237)
        Me.btnGenerisiPOSQR.Name = "btnGenerisiPOSQR"
        Me.btnGenerisiPOSQR.Size = New System.Drawing.Size(96, 32)
        Me.btnGenerisiPOSQR.TabIndex = 12
        Me.btnGenerisiPOSQR.Text = "Generiši POS QR"
        '
        'chkPOSQR
        '
        Me.chkPOSQR.EnterMoveNextControl = True
        Me.chkPOSQR.Location = New System.Drawing.Point(108, 200)
        Me.chkPOSQR.Name = "chkPOSQR"
        Me.chkPOSQR.Properties.Caption = "Koristi se QR code prodajnog mjesta za sve transakcije"
        Me.chkPOSQR.Size = New System.Drawing.Size(329, 19)
        Me.chkPOSQR.TabIndex = 9
        '
        'txtKorisnickoIme
        '
        Me.txtKorisnickoIme.EnterMoveNextControl = True
        Me.txtKorisnickoIme.Location = New System.Drawing.Point(108, 148)
        Me.txtKorisnickoIme.Name = "txtKorisnickoIme"
        Me.txtKorisnickoIme.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKorisnickoIme.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKorisnickoIme.Properties.MaxLength = 0
        Me.txtKorisnickoIme.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtKorisnickoIme.Size = New System.Drawing.Size(429, 20)
        Me.txtKorisnickoIme.TabIndex = 6
        '
        'lblKorisnickoIme
        '
        Me.lblKorisnickoIme.Location = New System.Drawing.Point(15, 151)
        Me.lblKorisnickoIme.Name = "lblKorisnickoIme"
        Me.lblKorisnickoIme.Size = New System.Drawing.Size(66, 13)
        Me.lblKorisnickoIme.TabIndex = 5
        Me.lblKorisnickoIme.Text = "Korisničko ime"
        '
        'NacinPlacanjaZingF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(549, 281)
        Me.Controls.Add(Me.btnGenerisiPOSQR)
        Me.Controls.Add(Me.GCPromjenaPIN)
        Me.Controls.Add(Me.btnPromjenaPIN)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtPIN)
        Me.Controls.Add(Me.lblPIN)
        Me.Controls.Add(Me.txtServer)
        Me.Controls.Add(Me.lblServer)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.chkPOSQR)
        Me.Controls.Add(Me.txtKorisnickoIme)
        Me.Controls.Add(Me.lblKorisnickoIme)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NacinPlacanjaZingF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OPA Postavke"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPIN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPromjenaPIN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPromjenaPIN.ResumeLayout(False)
        Me.GCPromjenaPIN.PerformLayout()
        CType(Me.txtNoviPin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStariPIN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPOSQR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKorisnickoIme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents txtServer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblServer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPIN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPIN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPromjenaPIN As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCPromjenaPIN As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNoviPin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNoviPIN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtStariPIN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblStatiPIN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnGenerisiPOSQR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkPOSQR As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtKorisnickoIme As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKorisnickoIme As DevExpress.XtraEditors.LabelControl
End Class
