<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrijevodForm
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
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.GC = New DevExpress.XtraEditors.GroupControl()
        Me.txtPrevediIz = New DevExpress.XtraEditors.TextEdit()
        Me.txtPrevediU = New DevExpress.XtraEditors.TextEdit()
        Me.lblPrevediIz = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrevediU = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GC.SuspendLayout()
        CType(Me.txtPrevediIz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrevediU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSnimi.Location = New System.Drawing.Point(329, 134)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 12
        Me.btnSnimi.Text = "snimi"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Appearance.Options.UseTextOptions = True
        Me.btnOtkazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 134)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 13
        Me.btnOtkazi.Text = "OtkaTelrerel"
        '
        'GC
        '
        Me.GC.Controls.Add(Me.lblPrevediU)
        Me.GC.Controls.Add(Me.lblPrevediIz)
        Me.GC.Controls.Add(Me.txtPrevediU)
        Me.GC.Controls.Add(Me.txtPrevediIz)
        Me.GC.Location = New System.Drawing.Point(12, 12)
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(413, 116)
        Me.GC.TabIndex = 14
        Me.GC.Text = "GroupControl1"
        '
        'txtPrevediIz
        '
        Me.txtPrevediIz.Location = New System.Drawing.Point(136, 39)
        Me.txtPrevediIz.Name = "txtPrevediIz"
        Me.txtPrevediIz.Size = New System.Drawing.Size(258, 20)
        Me.txtPrevediIz.TabIndex = 0
        '
        'txtPrevediU
        '
        Me.txtPrevediU.Location = New System.Drawing.Point(136, 65)
        Me.txtPrevediU.Name = "txtPrevediU"
        Me.txtPrevediU.Size = New System.Drawing.Size(258, 20)
        Me.txtPrevediU.TabIndex = 1
        '
        'lblPrevediIz
        '
        Me.lblPrevediIz.Location = New System.Drawing.Point(14, 42)
        Me.lblPrevediIz.Name = "lblPrevediIz"
        Me.lblPrevediIz.Size = New System.Drawing.Size(55, 13)
        Me.lblPrevediIz.TabIndex = 2
        Me.lblPrevediIz.Text = "lblPrevediIz"
        '
        'lblPrevediU
        '
        Me.lblPrevediU.Location = New System.Drawing.Point(14, 68)
        Me.lblPrevediU.Name = "lblPrevediU"
        Me.lblPrevediU.Size = New System.Drawing.Size(53, 13)
        Me.lblPrevediU.TabIndex = 3
        Me.lblPrevediU.Text = "lblPrevediU"
        '
        'PrijevodForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(437, 178)
        Me.Controls.Add(Me.GC)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnOtkazi)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrijevodForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrijevodForm"
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GC.ResumeLayout(False)
        Me.GC.PerformLayout()
        CType(Me.txtPrevediIz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrevediU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GC As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblPrevediU As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPrevediIz As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrevediU As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPrevediIz As DevExpress.XtraEditors.TextEdit
End Class
