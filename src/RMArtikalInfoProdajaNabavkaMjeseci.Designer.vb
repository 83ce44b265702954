<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMArtikalInfoProdajaNabavkaMjeseci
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
        Me.memoInfoArtikla = New DevExpress.XtraEditors.MemoEdit()
        Me.btnZatvori = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.memoInfoArtikla.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'memoInfoArtikla
        '
        Me.memoInfoArtikla.Location = New System.Drawing.Point(3, 3)
        Me.memoInfoArtikla.Name = "memoInfoArtikla"
        Me.memoInfoArtikla.Properties.Appearance.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.memoInfoArtikla.Properties.Appearance.Options.UseFont = True
        Me.memoInfoArtikla.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.memoInfoArtikla.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.memoInfoArtikla.Properties.ReadOnly = True
        Me.memoInfoArtikla.Size = New System.Drawing.Size(518, 300)
        Me.memoInfoArtikla.TabIndex = 0
        Me.memoInfoArtikla.TabStop = False
        Me.memoInfoArtikla.UseOptimizedRendering = True
        '
        'btnZatvori
        '
        Me.btnZatvori.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnZatvori.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZatvori.Location = New System.Drawing.Point(176, 310)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(141, 32)
        Me.btnZatvori.TabIndex = 1
        Me.btnZatvori.Text = "zatvori"
        '
        'RMArtikalInfoProdajaNabavkaMjeseci
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnZatvori
        Me.ClientSize = New System.Drawing.Size(527, 354)
        Me.Controls.Add(Me.btnZatvori)
        Me.Controls.Add(Me.memoInfoArtikla)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RMArtikalInfoProdajaNabavkaMjeseci"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RMArtikalInfoProdajaNabavkaMjeseci"
        CType(Me.memoInfoArtikla.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents memoInfoArtikla As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnZatvori As DevExpress.XtraEditors.SimpleButton
End Class
