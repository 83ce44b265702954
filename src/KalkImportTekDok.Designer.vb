<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KalkImportTekDok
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
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDatoteka = New DevExpress.XtraEditors.TextEdit()
        Me.lblOdabirDatoteke = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrihvati = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProizvodjac = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProizvodjac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBrowse
        '
        Me.btnBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowse.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrowse.Location = New System.Drawing.Point(397, 57)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(92, 29)
        Me.btnBrowse.TabIndex = 9
        Me.btnBrowse.Text = "..."
        '
        'txtDatoteka
        '
        Me.txtDatoteka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDatoteka.Enabled = False
        Me.txtDatoteka.Location = New System.Drawing.Point(12, 31)
        Me.txtDatoteka.Name = "txtDatoteka"
        Me.txtDatoteka.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtDatoteka.Properties.Appearance.Options.UseBackColor = True
        Me.txtDatoteka.Size = New System.Drawing.Size(477, 20)
        Me.txtDatoteka.TabIndex = 8
        '
        'lblOdabirDatoteke
        '
        Me.lblOdabirDatoteke.Location = New System.Drawing.Point(12, 12)
        Me.lblOdabirDatoteke.Name = "lblOdabirDatoteke"
        Me.lblOdabirDatoteke.Size = New System.Drawing.Size(23, 13)
        Me.lblOdabirDatoteke.TabIndex = 7
        Me.lblOdabirDatoteke.Text = "CSV:"
        '
        'btnPrihvati
        '
        Me.btnPrihvati.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrihvati.Location = New System.Drawing.Point(393, 248)
        Me.btnPrihvati.Name = "btnPrihvati"
        Me.btnPrihvati.Size = New System.Drawing.Size(96, 32)
        Me.btnPrihvati.TabIndex = 10
        Me.btnPrihvati.Text = "prihvati"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 248)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "izlaz"
        '
        'OpenFD
        '
        Me.OpenFD.DefaultExt = "dat"
        Me.OpenFD.Filter = "Datoteke import (*.csv;*.txt)|*.csv;*.txt|CSV datoteke (*.csv)|*.csv|Tekstualne d" & _
    "atoteke (*.txt)|*.txt"
        Me.OpenFD.Title = "Import..."
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 122)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl1.TabIndex = 12
        Me.LabelControl1.Text = "Proizvođač:"
        '
        'cboProizvodjac
        '
        Me.cboProizvodjac.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboProizvodjac.EnterMoveNextControl = True
        Me.cboProizvodjac.Location = New System.Drawing.Point(12, 141)
        Me.cboProizvodjac.Name = "cboProizvodjac"
        Me.cboProizvodjac.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cboProizvodjac.Properties.Appearance.Options.UseFont = True
        Me.cboProizvodjac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboProizvodjac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboProizvodjac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboProizvodjac.Properties.DropDownRows = 25
        Me.cboProizvodjac.Properties.NullText = ""
        Me.cboProizvodjac.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboProizvodjac.Properties.ShowFooter = False
        Me.cboProizvodjac.Properties.ShowHeader = False
        Me.cboProizvodjac.Size = New System.Drawing.Size(477, 20)
        Me.cboProizvodjac.TabIndex = 13
        '
        'KalkImportTekDok
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(501, 292)
        Me.Controls.Add(Me.cboProizvodjac)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnPrihvati)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.txtDatoteka)
        Me.Controls.Add(Me.lblOdabirDatoteke)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KalkImportTekDok"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import TekDok..."
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboProizvodjac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDatoteka As DevExpress.XtraEditors.TextEdit
	Friend WithEvents lblOdabirDatoteke As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrihvati As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboProizvodjac As DevExpress.XtraEditors.LookUpEdit
End Class
