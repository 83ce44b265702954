<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MALPrenosBodova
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
        Me.lblSaKartice = New DevExpress.XtraEditors.LabelControl()
        Me.txtSaKartice = New DevExpress.XtraEditors.TextEdit()
        Me.lblSaIme = New DevExpress.XtraEditors.LabelControl()
        Me.lblNaKarticu = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaKarticu = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaIme = New DevExpress.XtraEditors.LabelControl()
        Me.lblBrojBodova = New DevExpress.XtraEditors.LabelControl()
        Me.seBodovi = New DevExpress.XtraEditors.SpinEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.TextEdit()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtSaKartice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaKarticu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seBodovi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSaKartice
        '
        Me.lblSaKartice.Location = New System.Drawing.Point(12, 16)
        Me.lblSaKartice.Name = "lblSaKartice"
        Me.lblSaKartice.Size = New System.Drawing.Size(100, 13)
        Me.lblSaKartice.TabIndex = 0
        Me.lblSaKartice.Text = "Sa kartice"
        '
        'txtSaKartice
        '
        Me.txtSaKartice.Location = New System.Drawing.Point(120, 12)
        Me.txtSaKartice.Name = "txtSaKartice"
        Me.txtSaKartice.Size = New System.Drawing.Size(150, 20)
        Me.txtSaKartice.TabIndex = 1
        '
        'lblSaIme
        '
        Me.lblSaIme.Location = New System.Drawing.Point(280, 16)
        Me.lblSaIme.Name = "lblSaIme"
        Me.lblSaIme.Size = New System.Drawing.Size(228, 13)
        Me.lblSaIme.TabIndex = 2
        '
        'lblNaKarticu
        '
        Me.lblNaKarticu.Location = New System.Drawing.Point(12, 44)
        Me.lblNaKarticu.Name = "lblNaKarticu"
        Me.lblNaKarticu.Size = New System.Drawing.Size(100, 13)
        Me.lblNaKarticu.TabIndex = 3
        Me.lblNaKarticu.Text = "Na karticu"
        '
        'txtNaKarticu
        '
        Me.txtNaKarticu.Location = New System.Drawing.Point(120, 40)
        Me.txtNaKarticu.Name = "txtNaKarticu"
        Me.txtNaKarticu.Size = New System.Drawing.Size(150, 20)
        Me.txtNaKarticu.TabIndex = 4
        '
        'lblNaIme
        '
        Me.lblNaIme.Location = New System.Drawing.Point(280, 44)
        Me.lblNaIme.Name = "lblNaIme"
        Me.lblNaIme.Size = New System.Drawing.Size(228, 13)
        Me.lblNaIme.TabIndex = 5
        '
        'lblBrojBodova
        '
        Me.lblBrojBodova.Location = New System.Drawing.Point(12, 72)
        Me.lblBrojBodova.Name = "lblBrojBodova"
        Me.lblBrojBodova.Size = New System.Drawing.Size(100, 13)
        Me.lblBrojBodova.TabIndex = 6
        Me.lblBrojBodova.Text = "Bodovi"
        '
        'seBodovi
        '
        Me.seBodovi.Location = New System.Drawing.Point(120, 68)
        Me.seBodovi.Name = "seBodovi"
        Me.seBodovi.Size = New System.Drawing.Size(150, 20)
        Me.seBodovi.TabIndex = 7
        '
        'lblNapomena
        '
        Me.lblNapomena.Location = New System.Drawing.Point(12, 100)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(100, 13)
        Me.lblNapomena.TabIndex = 8
        Me.lblNapomena.Text = "Napomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.Location = New System.Drawing.Point(120, 96)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Size = New System.Drawing.Size(388, 20)
        Me.txtNapomena.TabIndex = 9
        '
        'btnPrenesi
        '
        Me.btnPrenesi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrenesi.Location = New System.Drawing.Point(12, 186)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(120, 30)
        Me.btnPrenesi.TabIndex = 10
        Me.btnPrenesi.Text = "Prenesi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(418, 186)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "Izlaz"
        '
        'MALPrenosBodova
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 230)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrenesi)
        Me.Controls.Add(Me.txtNapomena)
        Me.Controls.Add(Me.lblNapomena)
        Me.Controls.Add(Me.seBodovi)
        Me.Controls.Add(Me.lblBrojBodova)
        Me.Controls.Add(Me.lblNaIme)
        Me.Controls.Add(Me.txtNaKarticu)
        Me.Controls.Add(Me.lblNaKarticu)
        Me.Controls.Add(Me.lblSaIme)
        Me.Controls.Add(Me.txtSaKartice)
        Me.Controls.Add(Me.lblSaKartice)
        Me.Name = "MALPrenosBodova"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prenos bodova"
        CType(Me.txtSaKartice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaKarticu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seBodovi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblSaKartice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSaKartice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSaIme As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNaKarticu As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaKarticu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaIme As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrojBodova As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seBodovi As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
