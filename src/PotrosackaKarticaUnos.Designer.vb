<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PotrosackaKarticaUnos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PotrosackaKarticaUnos))
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.potrosackaKartica = New DevExpress.XtraEditors.TextEdit()
        CType(Me.potrosackaKartica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOtkazi
        '
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(21, 250)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(107, 54)
        Me.btnOtkazi.TabIndex = 3
        Me.btnOtkazi.Text = "otkazi"
        '
        'potrosackaKartica
        '
        Me.potrosackaKartica.EditValue = ""
        Me.potrosackaKartica.EnterMoveNextControl = True
        Me.potrosackaKartica.Location = New System.Drawing.Point(173, 264)
        Me.potrosackaKartica.Name = "potrosackaKartica"
        Me.potrosackaKartica.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.potrosackaKartica.Properties.Appearance.Options.UseFont = True
        Me.potrosackaKartica.Properties.Appearance.Options.UseTextOptions = True
        Me.potrosackaKartica.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.potrosackaKartica.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.potrosackaKartica.Size = New System.Drawing.Size(202, 40)
        Me.potrosackaKartica.TabIndex = 4
        '
        'PotrosackaKarticaUnos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.Tile
        Me.BackgroundImageStore = CType(resources.GetObject("$this.BackgroundImageStore"), System.Drawing.Image)
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(511, 325)
        Me.Controls.Add(Me.potrosackaKartica)
        Me.Controls.Add(Me.btnOtkazi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PotrosackaKarticaUnos"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PotrosackaKarticaUnos"
        CType(Me.potrosackaKartica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents potrosackaKartica As DevExpress.XtraEditors.TextEdit
End Class
