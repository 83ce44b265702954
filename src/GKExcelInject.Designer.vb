<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKExcelInject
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
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.lblBrowse = New DevExpress.XtraEditors.LabelControl()
        Me.lbnBrowse = New DevExpress.XtraEditors.LabelControl()
        Me.lblDoDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDoDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deOdDatum = New DevExpress.XtraEditors.DateEdit()
        CType(Me.deDoDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ExcelKontrola
        '
        Me.ExcelKontrola.Location = New System.Drawing.Point(463, 132)
        Me.ExcelKontrola.Name = "ExcelKontrola"
        Me.ExcelKontrola.Size = New System.Drawing.Size(87, 61)
        Me.ExcelKontrola.TabIndex = 4
        Me.ExcelKontrola.Text = "ExcelExport"
        Me.ExcelKontrola.Visible = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 205)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(95, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "I&zlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(463, 205)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(95, 32)
        Me.btnSnimi.TabIndex = 7
        Me.btnSnimi.Text = "&Snimi"
        '
        'btnBrowse
        '
        Me.btnBrowse.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnBrowse.Appearance.Options.UseFont = True
        Me.btnBrowse.Location = New System.Drawing.Point(93, 8)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(28, 20)
        Me.btnBrowse.TabIndex = 60
        Me.btnBrowse.Text = "..."
        '
        'lblBrowse
        '
        Me.lblBrowse.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBrowse.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBrowse.Location = New System.Drawing.Point(12, 12)
        Me.lblBrowse.Name = "lblBrowse"
        Me.lblBrowse.Size = New System.Drawing.Size(75, 13)
        Me.lblBrowse.TabIndex = 61
        Me.lblBrowse.Text = "Excel datoteka:"
        '
        'lbnBrowse
        '
        Me.lbnBrowse.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnBrowse.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbnBrowse.Location = New System.Drawing.Point(127, 12)
        Me.lbnBrowse.Name = "lbnBrowse"
        Me.lbnBrowse.Size = New System.Drawing.Size(49, 13)
        Me.lbnBrowse.TabIndex = 62
        Me.lbnBrowse.Text = "lbnBrowse"
        '
        'lblDoDatum
        '
        Me.lblDoDatum.Location = New System.Drawing.Point(142, 117)
        Me.lblDoDatum.Name = "lblDoDatum"
        Me.lblDoDatum.Size = New System.Drawing.Size(54, 13)
        Me.lblDoDatum.TabIndex = 65
        Me.lblDoDatum.Text = "lblDoDatum"
        '
        'deDoDatum
        '
        Me.deDoDatum.EditValue = Nothing
        Me.deDoDatum.EnterMoveNextControl = True
        Me.deDoDatum.Location = New System.Drawing.Point(241, 114)
        Me.deDoDatum.Name = "deDoDatum"
        Me.deDoDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDoDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.deDoDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDoDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDoDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDoDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDoDatum.Properties.Mask.EditMask = ""
        Me.deDoDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDoDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDoDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 33, 16, 0)
        Me.deDoDatum.Size = New System.Drawing.Size(139, 20)
        Me.deDoDatum.TabIndex = 66
        '
        'lblOdDatum
        '
        Me.lblOdDatum.Location = New System.Drawing.Point(142, 91)
        Me.lblOdDatum.Name = "lblOdDatum"
        Me.lblOdDatum.Size = New System.Drawing.Size(55, 13)
        Me.lblOdDatum.TabIndex = 63
        Me.lblOdDatum.Text = "lblOdDatum"
        '
        'deOdDatum
        '
        Me.deOdDatum.EditValue = Nothing
        Me.deOdDatum.EnterMoveNextControl = True
        Me.deOdDatum.Location = New System.Drawing.Point(241, 88)
        Me.deOdDatum.Name = "deOdDatum"
        Me.deOdDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deOdDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.deOdDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatum.Properties.Mask.EditMask = ""
        Me.deOdDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 26, 36, 0)
        Me.deOdDatum.Size = New System.Drawing.Size(139, 20)
        Me.deOdDatum.TabIndex = 64
        '
        'GKExcelInject
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 249)
        Me.Controls.Add(Me.lblDoDatum)
        Me.Controls.Add(Me.deDoDatum)
        Me.Controls.Add(Me.lblOdDatum)
        Me.Controls.Add(Me.deOdDatum)
        Me.Controls.Add(Me.lbnBrowse)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lblBrowse)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.ExcelKontrola)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKExcelInject"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Excel Inject"
        CType(Me.deDoDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ExcelKontrola As DevExpress.XtraSpreadsheet.SpreadsheetControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblBrowse As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnBrowse As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDoDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDatum As DevExpress.XtraEditors.DateEdit
End Class
