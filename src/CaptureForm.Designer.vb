<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CaptureForm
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
        Me.peSlika = New DevExpress.XtraEditors.PictureEdit()
        Me.btnDatoteka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClipboard = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEkran = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.peSlika.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'peSlika
        '
        Me.peSlika.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.peSlika.Location = New System.Drawing.Point(12, 12)
        Me.peSlika.Name = "peSlika"
        Me.peSlika.Size = New System.Drawing.Size(496, 356)
        Me.peSlika.TabIndex = 0
        Me.peSlika.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        '
        'btnDatoteka
        '
        Me.btnDatoteka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDatoteka.Location = New System.Drawing.Point(12, 384)
        Me.btnDatoteka.Name = "btnDatoteka"
        Me.btnDatoteka.Size = New System.Drawing.Size(85, 23)
        Me.btnDatoteka.TabIndex = 1
        Me.btnDatoteka.Text = "Iz datoteke"
        '
        'btnClipboard
        '
        Me.btnClipboard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClipboard.Location = New System.Drawing.Point(103, 384)
        Me.btnClipboard.Name = "btnClipboard"
        Me.btnClipboard.Size = New System.Drawing.Size(85, 23)
        Me.btnClipboard.TabIndex = 2
        Me.btnClipboard.Text = "Iz clipboarda"
        '
        'btnEkran
        '
        Me.btnEkran.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEkran.Location = New System.Drawing.Point(194, 384)
        Me.btnEkran.Name = "btnEkran"
        Me.btnEkran.Size = New System.Drawing.Size(85, 23)
        Me.btnEkran.TabIndex = 3
        Me.btnEkran.Text = "Snimak ekrana"
        '
        'btnPrenesi
        '
        Me.btnPrenesi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrenesi.Location = New System.Drawing.Point(332, 384)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(85, 23)
        Me.btnPrenesi.TabIndex = 4
        Me.btnPrenesi.Text = "Prenesi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(423, 384)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        '
        'CaptureForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 420)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrenesi)
        Me.Controls.Add(Me.btnEkran)
        Me.Controls.Add(Me.btnClipboard)
        Me.Controls.Add(Me.btnDatoteka)
        Me.Controls.Add(Me.peSlika)
        Me.Name = "CaptureForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Slika"
        CType(Me.peSlika.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents peSlika As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnDatoteka As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClipboard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEkran As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
