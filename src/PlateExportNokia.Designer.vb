<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlateExportNokia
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
        Me.ExcelKontrola = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.lbldatoteka = New DevExpress.XtraEditors.LabelControl()
        Me.btnFillData = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'ExcelKontrola
        '
        Me.ExcelKontrola.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExcelKontrola.Location = New System.Drawing.Point(12, 39)
        Me.ExcelKontrola.Name = "ExcelKontrola"
        Me.ExcelKontrola.Size = New System.Drawing.Size(973, 448)
        Me.ExcelKontrola.TabIndex = 1
        Me.ExcelKontrola.Text = "ExcelExport"
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(186, 12)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(59, 21)
        Me.btnBrowse.TabIndex = 16
        Me.btnBrowse.Text = "..."
        '
        'lbldatoteka
        '
        Me.lbldatoteka.Location = New System.Drawing.Point(17, 16)
        Me.lbldatoteka.Name = "lbldatoteka"
        Me.lbldatoteka.Size = New System.Drawing.Size(53, 13)
        Me.lbldatoteka.TabIndex = 15
        Me.lbldatoteka.Text = "lbldatoteka"
        '
        'btnFillData
        '
        Me.btnFillData.Location = New System.Drawing.Point(251, 12)
        Me.btnFillData.Name = "btnFillData"
        Me.btnFillData.Size = New System.Drawing.Size(59, 21)
        Me.btnFillData.TabIndex = 17
        Me.btnFillData.Text = "FILL"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(910, 493)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(75, 23)
        Me.btnSnimi.TabIndex = 18
        Me.btnSnimi.Text = "snajmi"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 493)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(75, 23)
        Me.btnOtkazi.TabIndex = 19
        Me.btnOtkazi.Text = "otkazi"
        '
        'SFD
        '
        Me.SFD.Title = "Export Save"
        '
        'PlateExportNokia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(997, 528)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnFillData)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lbldatoteka)
        Me.Controls.Add(Me.ExcelKontrola)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PlateExportNokia"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PlateExportNokia"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ExcelKontrola As DevExpress.XtraSpreadsheet.SpreadsheetControl
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbldatoteka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnFillData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SFD As SaveFileDialog
End Class
