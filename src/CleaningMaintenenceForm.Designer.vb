<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CleaningMaintenenceForm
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
        Me.lblSoba = New DevExpress.XtraEditors.LabelControl()
        Me.lblHC = New DevExpress.XtraEditors.LabelControl()
        Me.seHCStatus = New DevExpress.XtraEditors.SpinEdit()
        Me.txtHCOpis = New DevExpress.XtraEditors.TextEdit()
        Me.lblMT = New DevExpress.XtraEditors.LabelControl()
        Me.seMTStatus = New DevExpress.XtraEditors.SpinEdit()
        Me.txtMTOpis = New DevExpress.XtraEditors.TextEdit()
        Me.lblPO = New DevExpress.XtraEditors.LabelControl()
        Me.sePOStatus = New DevExpress.XtraEditors.SpinEdit()
        Me.txtPOOpis = New DevExpress.XtraEditors.TextEdit()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.seHCStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHCOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMTStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMTOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sePOStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSoba
        '
        Me.lblSoba.Location = New System.Drawing.Point(12, 12)
        Me.lblSoba.Name = "lblSoba"
        Me.lblSoba.Size = New System.Drawing.Size(496, 13)
        Me.lblSoba.TabIndex = 0
        Me.lblSoba.Text = "Soba"
        '
        'lblHC
        '
        Me.lblHC.Location = New System.Drawing.Point(12, 44)
        Me.lblHC.Name = "lblHC"
        Me.lblHC.Size = New System.Drawing.Size(100, 13)
        Me.lblHC.TabIndex = 1
        Me.lblHC.Text = "Pospremanje"
        '
        'seHCStatus
        '
        Me.seHCStatus.Location = New System.Drawing.Point(120, 40)
        Me.seHCStatus.Name = "seHCStatus"
        Me.seHCStatus.Size = New System.Drawing.Size(60, 20)
        Me.seHCStatus.TabIndex = 2
        '
        'txtHCOpis
        '
        Me.txtHCOpis.Location = New System.Drawing.Point(190, 40)
        Me.txtHCOpis.Name = "txtHCOpis"
        Me.txtHCOpis.Size = New System.Drawing.Size(318, 20)
        Me.txtHCOpis.TabIndex = 3
        '
        'lblMT
        '
        Me.lblMT.Location = New System.Drawing.Point(12, 70)
        Me.lblMT.Name = "lblMT"
        Me.lblMT.Size = New System.Drawing.Size(100, 13)
        Me.lblMT.TabIndex = 4
        Me.lblMT.Text = "Odrzavanje"
        '
        'seMTStatus
        '
        Me.seMTStatus.Location = New System.Drawing.Point(120, 66)
        Me.seMTStatus.Name = "seMTStatus"
        Me.seMTStatus.Size = New System.Drawing.Size(60, 20)
        Me.seMTStatus.TabIndex = 5
        '
        'txtMTOpis
        '
        Me.txtMTOpis.Location = New System.Drawing.Point(190, 66)
        Me.txtMTOpis.Name = "txtMTOpis"
        Me.txtMTOpis.Size = New System.Drawing.Size(318, 20)
        Me.txtMTOpis.TabIndex = 6
        '
        'lblPO
        '
        Me.lblPO.Location = New System.Drawing.Point(12, 96)
        Me.lblPO.Name = "lblPO"
        Me.lblPO.Size = New System.Drawing.Size(100, 13)
        Me.lblPO.TabIndex = 7
        Me.lblPO.Text = "Poruke"
        '
        'sePOStatus
        '
        Me.sePOStatus.Location = New System.Drawing.Point(120, 92)
        Me.sePOStatus.Name = "sePOStatus"
        Me.sePOStatus.Size = New System.Drawing.Size(60, 20)
        Me.sePOStatus.TabIndex = 8
        '
        'txtPOOpis
        '
        Me.txtPOOpis.Location = New System.Drawing.Point(190, 92)
        Me.txtPOOpis.Name = "txtPOOpis"
        Me.txtPOOpis.Size = New System.Drawing.Size(318, 20)
        Me.txtPOOpis.TabIndex = 9
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(12, 206)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimi.TabIndex = 10
        Me.btnSnimi.Text = "Snimi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(418, 206)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "Izlaz"
        '
        'CleaningMaintenenceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 250)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.txtPOOpis)
        Me.Controls.Add(Me.sePOStatus)
        Me.Controls.Add(Me.lblPO)
        Me.Controls.Add(Me.txtMTOpis)
        Me.Controls.Add(Me.seMTStatus)
        Me.Controls.Add(Me.lblMT)
        Me.Controls.Add(Me.txtHCOpis)
        Me.Controls.Add(Me.seHCStatus)
        Me.Controls.Add(Me.lblHC)
        Me.Controls.Add(Me.lblSoba)
        Me.Name = "CleaningMaintenenceForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Soba"
        CType(Me.seHCStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHCOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMTStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMTOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sePOStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblSoba As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seHCStatus As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtHCOpis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seMTStatus As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtMTOpis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sePOStatus As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtPOOpis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
