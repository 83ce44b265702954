<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SQLFormEDI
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SQLFormEDI))
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblProcedura = New DevExpress.XtraEditors.LabelControl()
        Me.cboProcedura = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        CType(Me.cboProcedura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Image = CType(resources.GetObject("btnIzlaz.Image"), System.Drawing.Image)
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 262)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrikazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrikazi.Image = CType(resources.GetObject("btnPrikazi.Image"), System.Drawing.Image)
        Me.btnPrikazi.Location = New System.Drawing.Point(343, 262)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(96, 32)
        Me.btnPrikazi.TabIndex = 101
        Me.btnPrikazi.Text = "prikazi"
        '
        'lblProcedura
        '
        Me.lblProcedura.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblProcedura.Location = New System.Drawing.Point(20, 40)
        Me.lblProcedura.Name = "lblProcedura"
        Me.lblProcedura.Size = New System.Drawing.Size(61, 13)
        Me.lblProcedura.TabIndex = 1
        Me.lblProcedura.Text = "Procedura:"
        '
        'cboProcedura
        '
        Me.cboProcedura.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboProcedura.EnterMoveNextControl = True
        Me.cboProcedura.Location = New System.Drawing.Point(20, 59)
        Me.cboProcedura.Name = "cboProcedura"
        Me.cboProcedura.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cboProcedura.Properties.Appearance.Options.UseFont = True
        Me.cboProcedura.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboProcedura.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboProcedura.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboProcedura.Properties.DropDownRows = 20
        Me.cboProcedura.Properties.NullText = ""
        Me.cboProcedura.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboProcedura.Properties.ShowFooter = False
        Me.cboProcedura.Properties.ShowHeader = False
        Me.cboProcedura.Size = New System.Drawing.Size(386, 20)
        Me.cboProcedura.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblProcedura)
        Me.GroupControl1.Controls.Add(Me.cboProcedura)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(427, 237)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Odaberite proceduru:"
        '
        'SQLFormEDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(451, 306)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SQLFormEDI"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SQLFormEDI"
        CType(Me.cboProcedura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblProcedura As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProcedura As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
End Class
