<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xKeyBoardForm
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
        Me.pnlTipke = New System.Windows.Forms.FlowLayoutPanel()
        Me.SuspendLayout()
        '
        'pnlTipke
        '
        Me.pnlTipke.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTipke.Location = New System.Drawing.Point(0, 0)
        Me.pnlTipke.Name = "pnlTipke"
        Me.pnlTipke.Padding = New System.Windows.Forms.Padding(6)
        Me.pnlTipke.Size = New System.Drawing.Size(760, 290)
        Me.pnlTipke.TabIndex = 0
        '
        'xKeyBoardForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 290)
        Me.Controls.Add(Me.pnlTipke)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "xKeyBoardForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tastatura"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlTipke As System.Windows.Forms.FlowLayoutPanel
End Class
