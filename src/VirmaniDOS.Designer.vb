<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VirmaniDOS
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
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrihvati = New DevExpress.XtraEditors.SimpleButton()
        Me.GC = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.seFooter = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.seHeader = New DevExpress.XtraEditors.SpinEdit()
        Me.lblPort = New DevExpress.XtraEditors.LabelControl()
        Me.txtPort = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GC.SuspendLayout()
        CType(Me.seFooter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 217)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnPrihvati
        '
        Me.btnPrihvati.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrihvati.Location = New System.Drawing.Point(176, 217)
        Me.btnPrihvati.Name = "btnPrihvati"
        Me.btnPrihvati.Size = New System.Drawing.Size(96, 32)
        Me.btnPrihvati.TabIndex = 101
        Me.btnPrihvati.Text = "prihvati"
        '
        'GC
        '
        Me.GC.Controls.Add(Me.LabelControl2)
        Me.GC.Controls.Add(Me.seFooter)
        Me.GC.Controls.Add(Me.LabelControl1)
        Me.GC.Controls.Add(Me.seHeader)
        Me.GC.Controls.Add(Me.lblPort)
        Me.GC.Controls.Add(Me.txtPort)
        Me.GC.Location = New System.Drawing.Point(12, 12)
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(260, 199)
        Me.GC.TabIndex = 0
        Me.GC.Text = "Postavke"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(22, 115)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl2.TabIndex = 12
        Me.LabelControl2.Text = "Footer"
        '
        'seFooter
        '
        Me.seFooter.EditValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.seFooter.EnterMoveNextControl = True
        Me.seFooter.Location = New System.Drawing.Point(97, 112)
        Me.seFooter.Name = "seFooter"
        Me.seFooter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seFooter.Properties.IsFloatValue = False
        Me.seFooter.Properties.Mask.EditMask = "N00"
        Me.seFooter.Properties.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.seFooter.Size = New System.Drawing.Size(119, 20)
        Me.seFooter.TabIndex = 11
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(22, 89)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "Header:"
        '
        'seHeader
        '
        Me.seHeader.EditValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.seHeader.EnterMoveNextControl = True
        Me.seHeader.Location = New System.Drawing.Point(97, 86)
        Me.seHeader.Name = "seHeader"
        Me.seHeader.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seHeader.Properties.IsFloatValue = False
        Me.seHeader.Properties.Mask.EditMask = "N00"
        Me.seHeader.Properties.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.seHeader.Size = New System.Drawing.Size(119, 20)
        Me.seHeader.TabIndex = 9
        '
        'lblPort
        '
        Me.lblPort.Location = New System.Drawing.Point(22, 63)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(24, 13)
        Me.lblPort.TabIndex = 8
        Me.lblPort.Text = "Port:"
        '
        'txtPort
        '
        Me.txtPort.EnterMoveNextControl = True
        Me.txtPort.Location = New System.Drawing.Point(97, 60)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPort.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPort.Properties.MaxLength = 30
        Me.txtPort.Size = New System.Drawing.Size(119, 20)
        Me.txtPort.TabIndex = 1
        '
        'VirmaniDOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.btnPrihvati)
        Me.Controls.Add(Me.btnIzlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VirmaniDOS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Virmani (DOS)"
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GC.ResumeLayout(False)
        Me.GC.PerformLayout()
        CType(Me.seFooter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seHeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrihvati As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GC As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPort As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seHeader As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seFooter As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
