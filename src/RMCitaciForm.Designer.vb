<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMCitaciForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RMCitaciForm))
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GCVrsta = New DevExpress.XtraEditors.GroupControl()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.txtDatoteka = New DevExpress.XtraEditors.TextEdit()
        Me.lblOdabirDatoteke = New DevExpress.XtraEditors.LabelControl()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrihvati = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCVrsta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCVrsta.SuspendLayout()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(669, 6)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 0
        '
        'GCVrsta
        '
        Me.GCVrsta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCVrsta.Controls.Add(Me.rgVrsta)
        Me.GCVrsta.Location = New System.Drawing.Point(12, 79)
        Me.GCVrsta.Name = "GCVrsta"
        Me.GCVrsta.Size = New System.Drawing.Size(710, 76)
        Me.GCVrsta.TabIndex = 0
        Me.GCVrsta.TabStop = True
        Me.GCVrsta.Text = "GCVrsta"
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
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "UNITECH (barkod, kol)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "UNITECH (partner,barkod,kol)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "SYMBOL"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "METROLOGIC")})
        Me.rgVrsta.Size = New System.Drawing.Size(706, 54)
        Me.rgVrsta.TabIndex = 1
        '
        'txtDatoteka
        '
        Me.txtDatoteka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDatoteka.Location = New System.Drawing.Point(12, 183)
        Me.txtDatoteka.Name = "txtDatoteka"
        Me.txtDatoteka.Size = New System.Drawing.Size(673, 20)
        Me.txtDatoteka.TabIndex = 2
        '
        'lblOdabirDatoteke
        '
        Me.lblOdabirDatoteke.Location = New System.Drawing.Point(14, 164)
        Me.lblOdabirDatoteke.Name = "lblOdabirDatoteke"
        Me.lblOdabirDatoteke.Size = New System.Drawing.Size(86, 13)
        Me.lblOdabirDatoteke.TabIndex = 1
        Me.lblOdabirDatoteke.Text = "lblOdabirDatoteke"
        '
        'btnBrowse
        '
        Me.btnBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowse.Location = New System.Drawing.Point(691, 182)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(31, 21)
        Me.btnBrowse.TabIndex = 3
        Me.btnBrowse.Text = "..."
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 224)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnPrihvati
        '
        Me.btnPrihvati.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrihvati.Enabled = False
        Me.btnPrihvati.Location = New System.Drawing.Point(621, 224)
        Me.btnPrihvati.Name = "btnPrihvati"
        Me.btnPrihvati.Size = New System.Drawing.Size(96, 32)
        Me.btnPrihvati.TabIndex = 5
        Me.btnPrihvati.Text = "prihvati"
        '
        'OpenFD
        '
        Me.OpenFD.DefaultExt = "dat"
        Me.OpenFD.Filter = "Datoteke citaca (*.dat;*.txt)|*.dat;*.txt|DAT datoteke (*.dat)|*.dat|Tekstualne da" & _
            "toteke (*.txt)|*.txt"
        Me.OpenFD.Title = "Mobilni čitači..."
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(20, 10, 80, 0)
        Me.lblTIP.Size = New System.Drawing.Size(742, 74)
        Me.lblTIP.TabIndex = 7
        Me.lblTIP.Text = "Odaberite model mobilnog čitača te pronađiite datoteku koja sadrži artikle za ubac" & _
            "ivanje."
        '
        'RMCitaciForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(729, 268)
        Me.Controls.Add(Me.btnPrihvati)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.txtDatoteka)
        Me.Controls.Add(Me.lblOdabirDatoteke)
        Me.Controls.Add(Me.GCVrsta)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(740, 300)
        Me.Name = "RMCitaciForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMCitaciForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCVrsta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCVrsta.ResumeLayout(False)
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GCVrsta As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents txtDatoteka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOdabirDatoteke As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrihvati As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
End Class
