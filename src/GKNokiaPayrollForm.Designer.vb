<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKNokiaPayrollForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKNokiaPayrollForm))
        Me.btnLoadTemplate = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCountry = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMonth = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtYear = New DevExpress.XtraEditors.TextEdit()
        Me.btnFillInData = New DevExpress.XtraEditors.SimpleButton()
        Me.ExcelKontrola = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCompanyCode = New DevExpress.XtraEditors.TextEdit()
        CType(Me.txtCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompanyCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnLoadTemplate
        '
        Me.btnLoadTemplate.Location = New System.Drawing.Point(12, 12)
        Me.btnLoadTemplate.Name = "btnLoadTemplate"
        Me.btnLoadTemplate.Size = New System.Drawing.Size(130, 21)
        Me.btnLoadTemplate.TabIndex = 0
        Me.btnLoadTemplate.Text = "1. Load Template"
        '
        'txtCountry
        '
        Me.txtCountry.EditValue = "BA"
        Me.txtCountry.EnterMoveNextControl = True
        Me.txtCountry.Location = New System.Drawing.Point(215, 13)
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtCountry.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCountry.Properties.MaxLength = 20
        Me.txtCountry.Size = New System.Drawing.Size(56, 20)
        Me.txtCountry.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(157, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl1.TabIndex = 18
        Me.LabelControl1.Text = "2. Country"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(289, 15)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl2.TabIndex = 20
        Me.LabelControl2.Text = "3. Month"
        '
        'txtMonth
        '
        Me.txtMonth.EditValue = "2"
        Me.txtMonth.EnterMoveNextControl = True
        Me.txtMonth.Location = New System.Drawing.Point(347, 12)
        Me.txtMonth.Name = "txtMonth"
        Me.txtMonth.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMonth.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMonth.Properties.MaxLength = 20
        Me.txtMonth.Size = New System.Drawing.Size(49, 20)
        Me.txtMonth.TabIndex = 2
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(415, 16)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl3.TabIndex = 22
        Me.LabelControl3.Text = "4. Year"
        '
        'txtYear
        '
        Me.txtYear.EditValue = "2019"
        Me.txtYear.EnterMoveNextControl = True
        Me.txtYear.Location = New System.Drawing.Point(466, 13)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtYear.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtYear.Properties.MaxLength = 20
        Me.txtYear.Size = New System.Drawing.Size(48, 20)
        Me.txtYear.TabIndex = 3
        '
        'btnFillInData
        '
        Me.btnFillInData.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFillInData.Location = New System.Drawing.Point(708, 12)
        Me.btnFillInData.Name = "btnFillInData"
        Me.btnFillInData.Size = New System.Drawing.Size(130, 21)
        Me.btnFillInData.TabIndex = 5
        Me.btnFillInData.Text = "6. Fill In Data"
        '
        'ExcelKontrola
        '
        Me.ExcelKontrola.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ExcelKontrola.Location = New System.Drawing.Point(12, 50)
        Me.ExcelKontrola.Name = "ExcelKontrola"
        Me.ExcelKontrola.Size = New System.Drawing.Size(1000, 396)
        Me.ExcelKontrola.TabIndex = 101
        Me.ExcelKontrola.Text = "SpreadsheetControl1"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 455)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "Close"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(922, 455)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(90, 30)
        Me.btnExport.TabIndex = 6
        Me.btnExport.Text = "7. Export"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(529, 16)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl4.TabIndex = 104
        Me.LabelControl4.Text = "5. Company Code"
        '
        'txtCompanyCode
        '
        Me.txtCompanyCode.EditValue = "BA80"
        Me.txtCompanyCode.EnterMoveNextControl = True
        Me.txtCompanyCode.Location = New System.Drawing.Point(621, 13)
        Me.txtCompanyCode.Name = "txtCompanyCode"
        Me.txtCompanyCode.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtCompanyCode.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCompanyCode.Properties.MaxLength = 20
        Me.txtCompanyCode.Size = New System.Drawing.Size(56, 20)
        Me.txtCompanyCode.TabIndex = 4
        '
        'GKNokiaPayrollForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1024, 497)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtCompanyCode)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.ExcelKontrola)
        Me.Controls.Add(Me.btnFillInData)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtYear)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtMonth)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtCountry)
        Me.Controls.Add(Me.btnLoadTemplate)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKNokiaPayrollForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nokia Payroll SOX"
        CType(Me.txtCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompanyCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnLoadTemplate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtCountry As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMonth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnFillInData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ExcelKontrola As DevExpress.XtraSpreadsheet.SpreadsheetControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCompanyCode As DevExpress.XtraEditors.TextEdit
End Class
