<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdminManagerForm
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
        Me.cbo1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtSQL = New DevExpress.XtraEditors.MemoEdit()
        Me.txtRezultat = New DevExpress.XtraEditors.MemoEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRun = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cbo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSQL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRezultat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbo1
        '
        Me.cbo1.Location = New System.Drawing.Point(12, 12)
        Me.cbo1.Name = "cbo1"
        Me.cbo1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo1.Properties.NullText = ""
        Me.cbo1.Size = New System.Drawing.Size(468, 20)
        Me.cbo1.TabIndex = 0
        '
        'txtSQL
        '
        Me.txtSQL.Location = New System.Drawing.Point(12, 38)
        Me.txtSQL.Name = "txtSQL"
        Me.txtSQL.Size = New System.Drawing.Size(468, 179)
        Me.txtSQL.TabIndex = 1
        '
        'txtRezultat
        '
        Me.txtRezultat.Enabled = False
        Me.txtRezultat.Location = New System.Drawing.Point(12, 223)
        Me.txtRezultat.Name = "txtRezultat"
        Me.txtRezultat.Size = New System.Drawing.Size(468, 103)
        Me.txtRezultat.TabIndex = 2
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(12, 346)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 26)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "kensl"
        '
        'btnRun
        '
        Me.btnRun.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRun.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnRun.Location = New System.Drawing.Point(390, 346)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(90, 26)
        Me.btnRun.TabIndex = 8
        Me.btnRun.Text = "run"
        '
        'AdminManagerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 384)
        Me.Controls.Add(Me.btnRun)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.txtRezultat)
        Me.Controls.Add(Me.txtSQL)
        Me.Controls.Add(Me.cbo1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AdminManagerForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AdminManagerForm"
        CType(Me.cbo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSQL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRezultat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cbo1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtSQL As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtRezultat As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRun As DevExpress.XtraEditors.SimpleButton
End Class
