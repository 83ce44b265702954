<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSFormAdminLogin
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
        Me.lblKorisnik = New DevExpress.XtraEditors.LabelControl()
        Me.txtKorisnik = New DevExpress.XtraEditors.TextEdit()
        Me.lblLozinka = New DevExpress.XtraEditors.LabelControl()
        Me.txtLozinka = New DevExpress.XtraEditors.TextEdit()
        Me.btnPrijava = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtKorisnik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLozinka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblKorisnik
        '
        Me.lblKorisnik.Location = New System.Drawing.Point(12, 16)
        Me.lblKorisnik.Name = "lblKorisnik"
        Me.lblKorisnik.Size = New System.Drawing.Size(90, 13)
        Me.lblKorisnik.TabIndex = 0
        Me.lblKorisnik.Text = "Korisnik"
        '
        'txtKorisnik
        '
        Me.txtKorisnik.Location = New System.Drawing.Point(110, 12)
        Me.txtKorisnik.Name = "txtKorisnik"
        Me.txtKorisnik.Size = New System.Drawing.Size(218, 20)
        Me.txtKorisnik.TabIndex = 1
        '
        'lblLozinka
        '
        Me.lblLozinka.Location = New System.Drawing.Point(12, 44)
        Me.lblLozinka.Name = "lblLozinka"
        Me.lblLozinka.Size = New System.Drawing.Size(90, 13)
        Me.lblLozinka.TabIndex = 2
        Me.lblLozinka.Text = "Lozinka"
        '
        'txtLozinka
        '
        Me.txtLozinka.Location = New System.Drawing.Point(110, 40)
        Me.txtLozinka.Name = "txtLozinka"
        Me.txtLozinka.Size = New System.Drawing.Size(218, 20)
        Me.txtLozinka.TabIndex = 3
        '
        'btnPrijava
        '
        Me.btnPrijava.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrijava.Location = New System.Drawing.Point(12, 106)
        Me.btnPrijava.Name = "btnPrijava"
        Me.btnPrijava.Size = New System.Drawing.Size(100, 30)
        Me.btnPrijava.TabIndex = 4
        Me.btnPrijava.Text = "Prijava"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(238, 106)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        '
        'POSFormAdminLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 150)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrijava)
        Me.Controls.Add(Me.txtLozinka)
        Me.Controls.Add(Me.lblLozinka)
        Me.Controls.Add(Me.txtKorisnik)
        Me.Controls.Add(Me.lblKorisnik)
        Me.Name = "POSFormAdminLogin"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Poslovodja"
        CType(Me.txtKorisnik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLozinka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblKorisnik As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKorisnik As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLozinka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLozinka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPrijava As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
