Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportExportExcelForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportExportExcelForm))
        Me.ExcelKontrola = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.lbldatoteka = New DevExpress.XtraEditors.LabelControl()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'ExcelKontrola
        '
        Me.ExcelKontrola.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ExcelKontrola.Location = New System.Drawing.Point(1, 39)
        Me.ExcelKontrola.Name = "ExcelKontrola"
        Me.ExcelKontrola.Size = New System.Drawing.Size(970, 389)
        Me.ExcelKontrola.TabIndex = 4
        Me.ExcelKontrola.Text = "ExcelExport"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 434)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(95, 32)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "I&zlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(863, 434)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(95, 32)
        Me.btnSnimi.TabIndex = 6
        Me.btnSnimi.Text = "&Snimi"
        '
        'btnBrowse
        '
        Me.btnBrowse.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrowse.Location = New System.Drawing.Point(174, 12)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(59, 21)
        Me.btnBrowse.TabIndex = 16
        Me.btnBrowse.Text = "..."
        '
        'lbldatoteka
        '
        Me.lbldatoteka.Location = New System.Drawing.Point(5, 16)
        Me.lbldatoteka.Name = "lbldatoteka"
        Me.lbldatoteka.Size = New System.Drawing.Size(54, 13)
        Me.lbldatoteka.TabIndex = 15
        Me.lbldatoteka.Text = "lblDatoteka"
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFD"
        '
        'ImportExportExcelForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(970, 478)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lbldatoteka)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.ExcelKontrola)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImportExportExcelForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import/Export Excel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ExcelKontrola As DevExpress.XtraSpreadsheet.SpreadsheetControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbldatoteka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
End Class
