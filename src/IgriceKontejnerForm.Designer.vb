<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IgriceKontejnerForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IgriceKontejnerForm))
        Me.BazniPanel = New DevExpress.XtraEditors.PanelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnZatvori = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTetris = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSudoku = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.BazniPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BazniPanel.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BazniPanel
        '
        Me.BazniPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BazniPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.BazniPanel.Controls.Add(Me.PictureEdit1)
        Me.BazniPanel.Location = New System.Drawing.Point(12, 12)
        Me.BazniPanel.Name = "BazniPanel"
        Me.BazniPanel.Size = New System.Drawing.Size(724, 500)
        Me.BazniPanel.TabIndex = 0
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(657, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 9
        '
        'btnZatvori
        '
        Me.btnZatvori.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnZatvori.Appearance.Options.UseTextOptions = True
        Me.btnZatvori.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnZatvori.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZatvori.Location = New System.Drawing.Point(12, 524)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(128, 32)
        Me.btnZatvori.TabIndex = 8
        Me.btnZatvori.Text = "Zatvori"
        '
        'btnTetris
        '
        Me.btnTetris.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTetris.Appearance.Options.UseTextOptions = True
        Me.btnTetris.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnTetris.Location = New System.Drawing.Point(474, 524)
        Me.btnTetris.Name = "btnTetris"
        Me.btnTetris.Size = New System.Drawing.Size(128, 32)
        Me.btnTetris.TabIndex = 9
        Me.btnTetris.Text = "TETRIS"
        '
        'btnSudoku
        '
        Me.btnSudoku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSudoku.Appearance.Options.UseTextOptions = True
        Me.btnSudoku.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSudoku.Location = New System.Drawing.Point(608, 524)
        Me.btnSudoku.Name = "btnSudoku"
        Me.btnSudoku.Size = New System.Drawing.Size(128, 32)
        Me.btnSudoku.TabIndex = 10
        Me.btnSudoku.Text = "SUDOKU"
        '
        'IgriceKontejnerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(748, 568)
        Me.Controls.Add(Me.btnSudoku)
        Me.Controls.Add(Me.btnTetris)
        Me.Controls.Add(Me.btnZatvori)
        Me.Controls.Add(Me.BazniPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IgriceKontejnerForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Igrice"
        CType(Me.BazniPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BazniPanel.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BazniPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnZatvori As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnTetris As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSudoku As DevExpress.XtraEditors.SimpleButton
End Class
