<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CrnaListaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CrnaListaForm))
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnPayNow = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDetalji = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.lblUpozorenje = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(126, 92)
        Me.PictureEdit1.TabIndex = 2
        '
        'btnPayNow
        '
        Me.btnPayNow.Location = New System.Drawing.Point(23, 110)
        Me.btnPayNow.Name = "btnPayNow"
        Me.btnPayNow.Size = New System.Drawing.Size(104, 30)
        Me.btnPayNow.TabIndex = 3
        Me.btnPayNow.Text = "PayNow"
        '
        'btnDetalji
        '
        Me.btnDetalji.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDetalji.Location = New System.Drawing.Point(12, 246)
        Me.btnDetalji.Name = "btnDetalji"
        Me.btnDetalji.Size = New System.Drawing.Size(98, 30)
        Me.btnDetalji.TabIndex = 4
        Me.btnDetalji.Text = "pregled stanja"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(439, 246)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(98, 30)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "izlaz"
        '
        'lblUpozorenje
        '
        Me.lblUpozorenje.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblUpozorenje.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUpozorenje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblUpozorenje.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblUpozorenje.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblUpozorenje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUpozorenje.Location = New System.Drawing.Point(144, 12)
        Me.lblUpozorenje.Name = "lblUpozorenje"
        Me.lblUpozorenje.Padding = New System.Windows.Forms.Padding(6, 6, 6, 0)
        Me.lblUpozorenje.Size = New System.Drawing.Size(393, 209)
        Me.lblUpozorenje.TabIndex = 6
        Me.lblUpozorenje.Text = resources.GetString("lblUpozorenje.Text")
        '
        'CrnaListaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(549, 288)
        Me.Controls.Add(Me.lblUpozorenje)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnDetalji)
        Me.Controls.Add(Me.btnPayNow)
        Me.Controls.Add(Me.PictureEdit1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CrnaListaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CrnaListaForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnPayNow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDetalji As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblUpozorenje As DevExpress.XtraEditors.LabelControl
End Class
