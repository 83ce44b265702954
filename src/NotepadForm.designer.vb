<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NotepadForm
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
        Me.MemoPolje = New DevExpress.XtraEditors.MemoEdit()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.MemoPolje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MemoPolje
        '
        Me.MemoPolje.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoPolje.Location = New System.Drawing.Point(12, 12)
        Me.MemoPolje.Name = "MemoPolje"
        Me.MemoPolje.Size = New System.Drawing.Size(762, 380)
        Me.MemoPolje.TabIndex = 0
        Me.MemoPolje.UseOptimizedRendering = True
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Location = New System.Drawing.Point(12, 398)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(110, 33)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "izlaz"
        '
        'NotepadForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(786, 443)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.MemoPolje)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NotepadForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "lorneTra Cloud - EDI"
        CType(Me.MemoPolje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MemoPolje As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
End Class
