<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMImportCSV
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
        Me.GCVrsta = New DevExpress.XtraEditors.GroupControl()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDatoteka = New DevExpress.XtraEditors.TextEdit()
        Me.lblOdabirDatoteke = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrihvati = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.GCEncoding = New DevExpress.XtraEditors.GroupControl()
        Me.rgEncoding = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.GCVrsta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCVrsta.SuspendLayout()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCEncoding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCEncoding.SuspendLayout()
        CType(Me.rgEncoding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCVrsta
        '
        Me.GCVrsta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCVrsta.Controls.Add(Me.rgVrsta)
        Me.GCVrsta.Location = New System.Drawing.Point(9, 12)
        Me.GCVrsta.Name = "GCVrsta"
        Me.GCVrsta.Size = New System.Drawing.Size(368, 76)
        Me.GCVrsta.TabIndex = 1
        Me.GCVrsta.TabStop = True
        Me.GCVrsta.Text = "Prvo polje je:"
        '
        'rgVrsta
        '
        Me.rgVrsta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgVrsta.EditValue = CType(0, Short)
        Me.rgVrsta.EnterMoveNextControl = True
        Me.rgVrsta.Location = New System.Drawing.Point(2, 20)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrsta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgVrsta.Properties.Columns = 4
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Šifra (mora postojati u artiklima)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Bar kod (slobodan unos)")})
        Me.rgVrsta.Size = New System.Drawing.Size(364, 54)
        Me.rgVrsta.TabIndex = 1
        '
        'btnBrowse
        '
        Me.btnBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowse.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrowse.Location = New System.Drawing.Point(517, 125)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(31, 21)
        Me.btnBrowse.TabIndex = 6
        Me.btnBrowse.Text = "..."
        '
        'txtDatoteka
        '
        Me.txtDatoteka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDatoteka.Location = New System.Drawing.Point(7, 126)
        Me.txtDatoteka.Name = "txtDatoteka"
        Me.txtDatoteka.Size = New System.Drawing.Size(504, 20)
        Me.txtDatoteka.TabIndex = 5
        '
        'lblOdabirDatoteke
        '
        Me.lblOdabirDatoteke.Location = New System.Drawing.Point(9, 107)
        Me.lblOdabirDatoteke.Name = "lblOdabirDatoteke"
        Me.lblOdabirDatoteke.Size = New System.Drawing.Size(86, 13)
        Me.lblOdabirDatoteke.TabIndex = 4
        Me.lblOdabirDatoteke.Text = "lblOdabirDatoteke"
        '
        'btnPrihvati
        '
        Me.btnPrihvati.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrihvati.Enabled = False
        Me.btnPrihvati.Location = New System.Drawing.Point(454, 169)
        Me.btnPrihvati.Name = "btnPrihvati"
        Me.btnPrihvati.Size = New System.Drawing.Size(96, 32)
        Me.btnPrihvati.TabIndex = 7
        Me.btnPrihvati.Text = "prihvati"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(9, 169)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 8
        Me.btnIzlaz.Text = "izlaz"
        '
        'OpenFD
        '
        Me.OpenFD.DefaultExt = "dat"
        Me.OpenFD.Filter = "Datoteke import (*.csv;*.txt)|*.csv;*.txt|CSV datoteke (*.csv)|*.csv|Tekstualne d" & _
            "atoteke (*.txt)|*.txt"
        Me.OpenFD.Title = "Import..."
        '
        'GCEncoding
        '
        Me.GCEncoding.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCEncoding.Controls.Add(Me.rgEncoding)
        Me.GCEncoding.Location = New System.Drawing.Point(383, 12)
        Me.GCEncoding.Name = "GCEncoding"
        Me.GCEncoding.Size = New System.Drawing.Size(165, 76)
        Me.GCEncoding.TabIndex = 2
        Me.GCEncoding.TabStop = True
        Me.GCEncoding.Text = "Encoding:"
        '
        'rgEncoding
        '
        Me.rgEncoding.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgEncoding.EditValue = CType(0, Short)
        Me.rgEncoding.EnterMoveNextControl = True
        Me.rgEncoding.Location = New System.Drawing.Point(2, 20)
        Me.rgEncoding.Name = "rgEncoding"
        Me.rgEncoding.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgEncoding.Properties.Appearance.Options.UseBackColor = True
        Me.rgEncoding.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgEncoding.Properties.Columns = 4
        Me.rgEncoding.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "UTF8"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "ANSI"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "UNIC")})
        Me.rgEncoding.Size = New System.Drawing.Size(161, 54)
        Me.rgEncoding.TabIndex = 1
        '
        'RMImportCSV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(562, 213)
        Me.Controls.Add(Me.GCEncoding)
        Me.Controls.Add(Me.btnPrihvati)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.txtDatoteka)
        Me.Controls.Add(Me.lblOdabirDatoteke)
        Me.Controls.Add(Me.GCVrsta)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RMImportCSV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import CSV"
        CType(Me.GCVrsta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCVrsta.ResumeLayout(False)
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCEncoding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCEncoding.ResumeLayout(False)
        CType(Me.rgEncoding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GCVrsta As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDatoteka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOdabirDatoteke As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrihvati As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GCEncoding As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgEncoding As DevExpress.XtraEditors.RadioGroup
End Class
