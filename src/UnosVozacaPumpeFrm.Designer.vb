<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnosVozacaPumpeFrm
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
        Me.btnPrihvati = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImeVozaca = New DevExpress.XtraEditors.TextEdit()
        CType(Me.txtImeVozaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 93)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(93, 26)
        Me.btnOtkazi.TabIndex = 2
        Me.btnOtkazi.Text = "otkazi"
        '
        'btnPrihvati
        '
        Me.btnPrihvati.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrihvati.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnPrihvati.Location = New System.Drawing.Point(161, 93)
        Me.btnPrihvati.Name = "btnPrihvati"
        Me.btnPrihvati.Size = New System.Drawing.Size(93, 26)
        Me.btnPrihvati.TabIndex = 1
        Me.btnPrihvati.Text = "prihvati"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(241, 23)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Unesite ime i prezime vozača"
        '
        'txtImeVozaca
        '
        Me.txtImeVozaca.EnterMoveNextControl = True
        Me.txtImeVozaca.Location = New System.Drawing.Point(11, 51)
        Me.txtImeVozaca.Name = "txtImeVozaca"
        Me.txtImeVozaca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtImeVozaca.Properties.Appearance.Options.UseFont = True
        Me.txtImeVozaca.Size = New System.Drawing.Size(242, 22)
        Me.txtImeVozaca.TabIndex = 0
        '
        'UnosVozacaPumpeFrm
        '
        Me.AcceptButton = Me.btnPrihvati
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(266, 131)
        Me.Controls.Add(Me.txtImeVozaca)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnPrihvati)
        Me.Controls.Add(Me.btnOtkazi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UnosVozacaPumpeFrm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UnosVozacaPumpeFrm"
        CType(Me.txtImeVozaca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrihvati As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImeVozaca As DevExpress.XtraEditors.TextEdit
End Class
