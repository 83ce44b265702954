<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSZingStorno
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
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblProgress = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'lblTip
        '
        Me.lblTip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTip.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTip.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTip.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTip.Location = New System.Drawing.Point(12, 12)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(470, 40)
        Me.lblTip.TabIndex = 4
        Me.lblTip.Text = "lblTip"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(184, 107)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(124, 36)
        Me.btnOtkazi.TabIndex = 5
        Me.btnOtkazi.Text = "otkazii"
        '
        'lblProgress
        '
        Me.lblProgress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProgress.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProgress.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblProgress.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblProgress.Location = New System.Drawing.Point(12, 58)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(470, 43)
        Me.lblProgress.TabIndex = 6
        Me.lblProgress.Text = "lblProgess"
        Me.lblProgress.Visible = False
        '
        'POSZingStorno
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 155)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.lblTip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "POSZingStorno"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OPA Storno transakcija"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblProgress As DevExpress.XtraEditors.LabelControl
End Class
