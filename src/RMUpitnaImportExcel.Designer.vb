<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RMUpitnaImportExcel
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RMUpitnaImportExcel))
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.lbldatoteka = New DevExpress.XtraEditors.LabelControl()
        Me.txtDatoteka = New DevExpress.XtraEditors.TextEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.cboAce = New DevExpress.XtraEditors.LookUpEdit()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RennovelExcel = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        Me.lblKonvencija = New DevExpress.XtraEditors.LabelControl()
        Me.GCVrsta = New DevExpress.XtraEditors.GroupControl()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.btnHelp = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAce.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCVrsta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCVrsta.SuspendLayout()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(181, 16)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(59, 21)
        Me.btnBrowse.TabIndex = 14
        Me.btnBrowse.Text = "..."
        '
        'lbldatoteka
        '
        Me.lbldatoteka.Location = New System.Drawing.Point(12, 20)
        Me.lbldatoteka.Name = "lbldatoteka"
        Me.lbldatoteka.Size = New System.Drawing.Size(53, 13)
        Me.lbldatoteka.TabIndex = 12
        Me.lbldatoteka.Text = "lbldatoteka"
        '
        'txtDatoteka
        '
        Me.txtDatoteka.EnterMoveNextControl = True
        Me.txtDatoteka.Location = New System.Drawing.Point(529, 453)
        Me.txtDatoteka.Name = "txtDatoteka"
        Me.txtDatoteka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDatoteka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDatoteka.Properties.MaxLength = 255
        Me.txtDatoteka.Size = New System.Drawing.Size(86, 20)
        Me.txtDatoteka.TabIndex = 13
        Me.txtDatoteka.Visible = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 455)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 16
        Me.btnIzlaz.Text = "btnOtkaziZag"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(922, 455)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimi.TabIndex = 15
        Me.btnSnimi.Text = "btnSnimiZag"
        '
        'cboAce
        '
        Me.cboAce.EnterMoveNextControl = True
        Me.cboAce.Location = New System.Drawing.Point(653, 453)
        Me.cboAce.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboAce.Name = "cboAce"
        Me.cboAce.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboAce.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboAce.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAce.Properties.NullText = ""
        Me.cboAce.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboAce.Properties.ShowFooter = False
        Me.cboAce.Properties.ShowHeader = False
        Me.cboAce.Size = New System.Drawing.Size(70, 20)
        Me.cboAce.TabIndex = 50
        Me.cboAce.Visible = False
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFD"
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 53)
        Me.GCC.MainView = Me.GridView1
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(336, 247)
        Me.GCC.TabIndex = 51
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GCC.Visible = False
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GCC
        Me.GridView1.Name = "GridView1"
        '
        'RennovelExcel
        '
        Me.RennovelExcel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RennovelExcel.Location = New System.Drawing.Point(12, 53)
        Me.RennovelExcel.Name = "RennovelExcel"
        Me.RennovelExcel.Options.Clipboard.PasteFormat = DevExpress.XtraSpreadsheet.ClipboardPasteFormat.PlainText
        Me.RennovelExcel.Size = New System.Drawing.Size(1000, 396)
        Me.RennovelExcel.TabIndex = 52
        Me.RennovelExcel.Text = "SpreadsheetControl1"
        '
        'lblKonvencija
        '
        Me.lblKonvencija.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKonvencija.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.lblKonvencija.Appearance.Options.UseFont = True
        Me.lblKonvencija.Appearance.Options.UseTextOptions = True
        Me.lblKonvencija.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblKonvencija.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblKonvencija.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblKonvencija.Location = New System.Drawing.Point(635, 3)
        Me.lblKonvencija.Name = "lblKonvencija"
        Me.lblKonvencija.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lblKonvencija.Size = New System.Drawing.Size(378, 44)
        Me.lblKonvencija.TabIndex = 53
        Me.lblKonvencija.Text = "lblKonvencija"
        '
        'GCVrsta
        '
        Me.GCVrsta.Controls.Add(Me.rgVrsta)
        Me.GCVrsta.Location = New System.Drawing.Point(263, 3)
        Me.GCVrsta.Name = "GCVrsta"
        Me.GCVrsta.Size = New System.Drawing.Size(368, 46)
        Me.GCVrsta.TabIndex = 54
        Me.GCVrsta.TabStop = True
        Me.GCVrsta.Text = "Prvo polje je:"
        Me.GCVrsta.Visible = False
        '
        'rgVrsta
        '
        Me.rgVrsta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgVrsta.EditValue = CType(0S, Short)
        Me.rgVrsta.EnterMoveNextControl = True
        Me.rgVrsta.Location = New System.Drawing.Point(2, 23)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrsta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgVrsta.Properties.Columns = 4
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "Šifra (mora postojati u artiklima)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "Bar kod (slobodan unos)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Short), "BarCode2")})
        Me.rgVrsta.Size = New System.Drawing.Size(364, 21)
        Me.rgVrsta.TabIndex = 1
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnHelp.Location = New System.Drawing.Point(108, 455)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(90, 30)
        Me.btnHelp.TabIndex = 55
        Me.btnHelp.Text = "?"
        Me.btnHelp.Visible = False
        '
        'RMUpitnaImportExcel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1024, 497)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.GCVrsta)
        Me.Controls.Add(Me.lblKonvencija)
        Me.Controls.Add(Me.RennovelExcel)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.cboAce)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lbldatoteka)
        Me.Controls.Add(Me.txtDatoteka)
        Me.IconOptions.Icon = CType(resources.GetObject("RMUpitnaImportExcel.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1040, 536)
        Me.MinimizeBox = False
        Me.Name = "RMUpitnaImportExcel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMUpitnaImportExcel"
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAce.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCVrsta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCVrsta.ResumeLayout(False)
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbldatoteka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDatoteka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboAce As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RennovelExcel As DevExpress.XtraSpreadsheet.SpreadsheetControl
    Friend WithEvents lblKonvencija As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCVrsta As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnHelp As DevExpress.XtraEditors.SimpleButton
End Class
