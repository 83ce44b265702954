<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KategorijeDrvoForm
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
        Me.tvKategorije = New System.Windows.Forms.TreeView()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRazvij = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'tvKategorije
        '
        Me.tvKategorije.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tvKategorije.HideSelection = False
        Me.tvKategorije.Location = New System.Drawing.Point(12, 12)
        Me.tvKategorije.Name = "tvKategorije"
        Me.tvKategorije.Size = New System.Drawing.Size(416, 430)
        Me.tvKategorije.TabIndex = 0
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(12, 452)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(90, 30)
        Me.btnOsvjezi.TabIndex = 1
        Me.btnOsvjezi.Text = "Osvjezi"
        '
        'btnRazvij
        '
        Me.btnRazvij.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRazvij.Location = New System.Drawing.Point(108, 452)
        Me.btnRazvij.Name = "btnRazvij"
        Me.btnRazvij.Size = New System.Drawing.Size(90, 30)
        Me.btnRazvij.TabIndex = 2
        Me.btnRazvij.Text = "Razvij"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(338, 452)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 3
        Me.btnIzlaz.Text = "Izlaz"
        '
        'KategorijeDrvoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 494)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnRazvij)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.tvKategorije)
        Me.Name = "KategorijeDrvoForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Stablo"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tvKategorije As System.Windows.Forms.TreeView
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRazvij As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
