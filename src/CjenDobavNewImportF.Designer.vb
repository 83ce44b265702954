Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CjenDobavNewImportF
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CjenDobavNewImportF))
        Me.ExcKontrola = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnImportZamjenskih = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCount = New DevExpress.XtraEditors.LabelControl()
        Me.btnMapiranje = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImportCjenovnika = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ExcKontrola
        '
        Me.ExcKontrola.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExcKontrola.Location = New System.Drawing.Point(12, 12)
        Me.ExcKontrola.Name = "ExcKontrola"
        Me.ExcKontrola.Size = New System.Drawing.Size(1033, 436)
        Me.ExcKontrola.TabIndex = 0
        Me.ExcKontrola.Text = "SpreadsheetControl1"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(131, 498)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 3
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 25
        Me.cboOpcije.Visible = False
        '
        'btnImportZamjenskih
        '
        Me.btnImportZamjenskih.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImportZamjenskih.Location = New System.Drawing.Point(697, 490)
        Me.btnImportZamjenskih.Name = "btnImportZamjenskih"
        Me.btnImportZamjenskih.Size = New System.Drawing.Size(112, 32)
        Me.btnImportZamjenskih.TabIndex = 24
        Me.btnImportZamjenskih.Text = "Import Zamjenskih"
        Me.btnImportZamjenskih.Visible = False
        '
        'lblCount
        '
        Me.lblCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCount.Location = New System.Drawing.Point(483, 500)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(52, 16)
        Me.lblCount.TabIndex = 23
        Me.lblCount.Text = "lblCount"
        '
        'btnMapiranje
        '
        Me.btnMapiranje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMapiranje.Location = New System.Drawing.Point(815, 490)
        Me.btnMapiranje.Name = "btnMapiranje"
        Me.btnMapiranje.Size = New System.Drawing.Size(112, 32)
        Me.btnMapiranje.TabIndex = 22
        Me.btnMapiranje.Text = "mapiranje"
        '
        'btnImportCjenovnika
        '
        Me.btnImportCjenovnika.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImportCjenovnika.Enabled = False
        Me.btnImportCjenovnika.Location = New System.Drawing.Point(933, 490)
        Me.btnImportCjenovnika.Name = "btnImportCjenovnika"
        Me.btnImportCjenovnika.Size = New System.Drawing.Size(112, 32)
        Me.btnImportCjenovnika.TabIndex = 20
        Me.btnImportCjenovnika.Text = "import"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 490)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(112, 32)
        Me.btnIzlaz.TabIndex = 21
        Me.btnIzlaz.Text = "izlaz"
        '
        'CjenDobavNewImportF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1057, 534)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnImportZamjenskih)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.btnMapiranje)
        Me.Controls.Add(Me.btnImportCjenovnika)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.ExcKontrola)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CjenDobavNewImportF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CjenDobavNewImportF"
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ExcKontrola As DevExpress.XtraSpreadsheet.SpreadsheetControl
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnImportZamjenskih As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMapiranje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImportCjenovnika As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
