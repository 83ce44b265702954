<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlateUpitnaExporti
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
        Me.lblVrsta = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrsta = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMjesec = New DevExpress.XtraEditors.LabelControl()
        Me.seMjesec = New DevExpress.XtraEditors.SpinEdit()
        Me.seGodina = New DevExpress.XtraEditors.SpinEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblVrsta
        '
        Me.lblVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVrsta.Location = New System.Drawing.Point(12, 15)
        Me.lblVrsta.Name = "lblVrsta"
        Me.lblVrsta.Size = New System.Drawing.Size(100, 13)
        Me.lblVrsta.TabIndex = 0
        Me.lblVrsta.Text = "Izvoz"
        '
        'cboVrsta
        '
        Me.cboVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboVrsta.Location = New System.Drawing.Point(120, 12)
        Me.cboVrsta.Name = "cboVrsta"
        Me.cboVrsta.Size = New System.Drawing.Size(288, 20)
        Me.cboVrsta.TabIndex = 1
        '
        'lblMjesec
        '
        Me.lblMjesec.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMjesec.Location = New System.Drawing.Point(12, 41)
        Me.lblMjesec.Name = "lblMjesec"
        Me.lblMjesec.Size = New System.Drawing.Size(100, 13)
        Me.lblMjesec.TabIndex = 2
        Me.lblMjesec.Text = "Mjesec / godina"
        '
        'seMjesec
        '
        Me.seMjesec.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seMjesec.Location = New System.Drawing.Point(120, 38)
        Me.seMjesec.Name = "seMjesec"
        Me.seMjesec.Size = New System.Drawing.Size(50, 20)
        Me.seMjesec.TabIndex = 3
        '
        'seGodina
        '
        Me.seGodina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seGodina.Location = New System.Drawing.Point(176, 38)
        Me.seGodina.Name = "seGodina"
        Me.seGodina.Size = New System.Drawing.Size(70, 20)
        Me.seGodina.TabIndex = 4
        '
        'lblDatum
        '
        Me.lblDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDatum.Location = New System.Drawing.Point(12, 67)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(100, 13)
        Me.lblDatum.TabIndex = 5
        Me.lblDatum.Text = "Datum"
        '
        'deDatum
        '
        Me.deDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDatum.Location = New System.Drawing.Point(120, 64)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Size = New System.Drawing.Size(120, 20)
        Me.deDatum.TabIndex = 6
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 188)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 7
        Me.btnOtkazi.Text = "Otkazi"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(312, 188)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 8
        Me.btnExport.Text = "Izvoz"
        '
        'PlateUpitnaExporti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 230)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.deDatum)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.seGodina)
        Me.Controls.Add(Me.seMjesec)
        Me.Controls.Add(Me.lblMjesec)
        Me.Controls.Add(Me.cboVrsta)
        Me.Controls.Add(Me.lblVrsta)
        Me.Name = "PlateUpitnaExporti"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elektronski izvozi plata"
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblVrsta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboVrsta As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMjesec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seMjesec As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seGodina As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
End Class
