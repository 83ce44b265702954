<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MjestoIsplateUpitna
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
        Me.LookUpMjestoIsplate = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblMjestoIsplate = New DevExpress.XtraEditors.LabelControl()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.LookUpMjestoIsplate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LookUpMjestoIsplate
        '
        Me.LookUpMjestoIsplate.EnterMoveNextControl = True
        Me.LookUpMjestoIsplate.Location = New System.Drawing.Point(12, 60)
        Me.LookUpMjestoIsplate.Name = "LookUpMjestoIsplate"
        Me.LookUpMjestoIsplate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpMjestoIsplate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpMjestoIsplate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpMjestoIsplate.Properties.DropDownRows = 10
        Me.LookUpMjestoIsplate.Properties.ImmediatePopup = True
        Me.LookUpMjestoIsplate.Properties.NullText = ""
        Me.LookUpMjestoIsplate.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.LookUpMjestoIsplate.Properties.ShowFooter = False
        Me.LookUpMjestoIsplate.Properties.ShowHeader = False
        Me.LookUpMjestoIsplate.Size = New System.Drawing.Size(358, 20)
        Me.LookUpMjestoIsplate.TabIndex = 2
        '
        'lblMjestoIsplate
        '
        Me.lblMjestoIsplate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjestoIsplate.Appearance.Options.UseFont = True
        Me.lblMjestoIsplate.Location = New System.Drawing.Point(12, 41)
        Me.lblMjestoIsplate.Name = "lblMjestoIsplate"
        Me.lblMjestoIsplate.Size = New System.Drawing.Size(92, 13)
        Me.lblMjestoIsplate.TabIndex = 3
        Me.lblMjestoIsplate.Text = "lblMjestoIsplate"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(278, 165)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(92, 35)
        Me.btnOk.TabIndex = 6
        Me.btnOk.Text = "OK"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 165)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(92, 35)
        Me.btnOtkazi.TabIndex = 7
        Me.btnOtkazi.Text = "otkazI"
        '
        'MjestoIsplateUpitna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(382, 212)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblMjestoIsplate)
        Me.Controls.Add(Me.LookUpMjestoIsplate)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(384, 244)
        Me.Name = "MjestoIsplateUpitna"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MjestoIsplateUpitna"
        CType(Me.LookUpMjestoIsplate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LookUpMjestoIsplate As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblMjestoIsplate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
End Class
