<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LyonessKarticaUnos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LyonessKarticaUnos))
        Me.lyonessKartica = New DevExpress.XtraEditors.TextEdit()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.lyonessKartica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lyonessKartica
        '
        Me.lyonessKartica.EditValue = ""
        Me.lyonessKartica.EnterMoveNextControl = True
        Me.lyonessKartica.Location = New System.Drawing.Point(199, 161)
        Me.lyonessKartica.Name = "lyonessKartica"
        Me.lyonessKartica.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lyonessKartica.Properties.Appearance.Options.UseFont = True
        Me.lyonessKartica.Properties.Appearance.Options.UseTextOptions = True
        Me.lyonessKartica.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lyonessKartica.Size = New System.Drawing.Size(202, 32)
        Me.lyonessKartica.TabIndex = 0
        '
        'btnOtkazi
        '
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 212)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(107, 54)
        Me.btnOtkazi.TabIndex = 2
        Me.btnOtkazi.Text = "otkazi"
        '
        'LyonessKarticaUnos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.None
        Me.BackgroundImageStore = CType(resources.GetObject("$this.BackgroundImageStore"), System.Drawing.Image)
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(515, 336)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.lyonessKartica)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LyonessKarticaUnos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LyonessKarticaUnos"
        CType(Me.lyonessKartica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lyonessKartica As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
End Class
