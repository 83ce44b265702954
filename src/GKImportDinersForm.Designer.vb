<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GKImportDinersForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKImportDinersForm))
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnImportExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.btnDatoteka = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDatoteka = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatoteka = New DevExpress.XtraEditors.LabelControl()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(320, 0)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(54, 54)
        Me.PictureEdit1.TabIndex = 13
        '
        'btnImportExport
        '
        Me.btnImportExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnImportExport.Appearance.Options.UseTextOptions = True
        Me.btnImportExport.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnImportExport.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnImportExport.Location = New System.Drawing.Point(276, 228)
        Me.btnImportExport.Name = "btnImportExport"
        Me.btnImportExport.Size = New System.Drawing.Size(96, 32)
        Me.btnImportExport.TabIndex = 15
        Me.btnImportExport.Text = "Export"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 228)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 14
        Me.btnIzlaz.Text = "Izlaz"
        '
        'rgVrsta
        '
        Me.rgVrsta.EditValue = CShort(0)
        Me.rgVrsta.EnterMoveNextControl = True
        Me.rgVrsta.Location = New System.Drawing.Point(65, 60)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(0), "Export"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(1), "Import")})
        Me.rgVrsta.Size = New System.Drawing.Size(261, 72)
        Me.rgVrsta.TabIndex = 16
        '
        'btnDatoteka
        '
        Me.btnDatoteka.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDatoteka.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btnDatoteka.Appearance.Options.UseFont = True
        Me.btnDatoteka.Location = New System.Drawing.Point(295, 138)
        Me.btnDatoteka.Name = "btnDatoteka"
        Me.btnDatoteka.Size = New System.Drawing.Size(31, 21)
        Me.btnDatoteka.TabIndex = 35
        Me.btnDatoteka.Text = "..."
        Me.btnDatoteka.Visible = False
        '
        'txtDatoteka
        '
        Me.txtDatoteka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDatoteka.Enabled = False
        Me.txtDatoteka.Location = New System.Drawing.Point(65, 165)
        Me.txtDatoteka.Name = "txtDatoteka"
        Me.txtDatoteka.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtDatoteka.Properties.Appearance.Options.UseBackColor = True
        Me.txtDatoteka.Size = New System.Drawing.Size(261, 20)
        Me.txtDatoteka.TabIndex = 34
        Me.txtDatoteka.Visible = False
        '
        'lblDatoteka
        '
        Me.lblDatoteka.Location = New System.Drawing.Point(65, 146)
        Me.lblDatoteka.Name = "lblDatoteka"
        Me.lblDatoteka.Size = New System.Drawing.Size(58, 13)
        Me.lblDatoteka.TabIndex = 33
        Me.lblDatoteka.Text = "Import XML:"
        Me.lblDatoteka.Visible = False
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "Import.XML"
        Me.OpenFD.Filter = "XML Files (*.xml)|*.xml"
        Me.OpenFD.Title = "Open XML..."
        '
        'SaveFD
        '
        Me.SaveFD.DefaultExt = "xml"
        Me.SaveFD.FileName = "Export.XML"
        Me.SaveFD.Filter = "XML Files (*.xml)|*.xml"
        Me.SaveFD.Title = "Save XML..."
        '
        'GKImportDinersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(384, 272)
        Me.Controls.Add(Me.btnDatoteka)
        Me.Controls.Add(Me.txtDatoteka)
        Me.Controls.Add(Me.lblDatoteka)
        Me.Controls.Add(Me.rgVrsta)
        Me.Controls.Add(Me.btnImportExport)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.PictureEdit1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKImportDinersForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import/Export Diners Club"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnImportExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnDatoteka As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDatoteka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatoteka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFD As OpenFileDialog
    Friend WithEvents SaveFD As SaveFileDialog
End Class
