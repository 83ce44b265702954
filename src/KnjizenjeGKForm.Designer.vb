<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KnjizenjeGKForm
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
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.lueVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblNalog = New DevExpress.XtraEditors.LabelControl()
        Me.txtNalog = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatNalog = New DevExpress.XtraEditors.LabelControl()
        Me.deDatNalog = New DevExpress.XtraEditors.DateEdit()
        Me.lblOpis = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpis = New DevExpress.XtraEditors.TextEdit()
        Me.chkSaGK = New DevExpress.XtraEditors.CheckEdit()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.lueVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNalog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatNalog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSaGK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblVN
        '
        Me.lblVN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVN.Location = New System.Drawing.Point(12, 15)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(100, 13)
        Me.lblVN.TabIndex = 0
        Me.lblVN.Text = "Vrsta naloga"
        '
        'lueVN
        '
        Me.lueVN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lueVN.Location = New System.Drawing.Point(120, 12)
        Me.lueVN.Name = "lueVN"
        Me.lueVN.Size = New System.Drawing.Size(288, 20)
        Me.lueVN.TabIndex = 1
        '
        'lblNalog
        '
        Me.lblNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNalog.Location = New System.Drawing.Point(12, 41)
        Me.lblNalog.Name = "lblNalog"
        Me.lblNalog.Size = New System.Drawing.Size(100, 13)
        Me.lblNalog.TabIndex = 2
        Me.lblNalog.Text = "Nalog"
        '
        'txtNalog
        '
        Me.txtNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNalog.Location = New System.Drawing.Point(120, 38)
        Me.txtNalog.Name = "txtNalog"
        Me.txtNalog.Size = New System.Drawing.Size(120, 20)
        Me.txtNalog.TabIndex = 3
        '
        'lblDatNalog
        '
        Me.lblDatNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDatNalog.Location = New System.Drawing.Point(12, 67)
        Me.lblDatNalog.Name = "lblDatNalog"
        Me.lblDatNalog.Size = New System.Drawing.Size(100, 13)
        Me.lblDatNalog.TabIndex = 4
        Me.lblDatNalog.Text = "Datum naloga"
        '
        'deDatNalog
        '
        Me.deDatNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDatNalog.Location = New System.Drawing.Point(120, 64)
        Me.deDatNalog.Name = "deDatNalog"
        Me.deDatNalog.Size = New System.Drawing.Size(120, 20)
        Me.deDatNalog.TabIndex = 5
        '
        'lblOpis
        '
        Me.lblOpis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOpis.Location = New System.Drawing.Point(12, 93)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Size = New System.Drawing.Size(100, 13)
        Me.lblOpis.TabIndex = 6
        Me.lblOpis.Text = "Opis"
        '
        'txtOpis
        '
        Me.txtOpis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtOpis.Location = New System.Drawing.Point(120, 90)
        Me.txtOpis.Name = "txtOpis"
        Me.txtOpis.Size = New System.Drawing.Size(288, 20)
        Me.txtOpis.TabIndex = 7
        '
        'chkSaGK
        '
        Me.chkSaGK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkSaGK.Location = New System.Drawing.Point(120, 118)
        Me.chkSaGK.Name = "chkSaGK"
        Me.chkSaGK.Size = New System.Drawing.Size(250, 19)
        Me.chkSaGK.TabIndex = 8
        Me.chkSaGK.Properties.Caption = "Knjizi i u glavnu knjigu"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 218)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 9
        Me.btnOtkazi.Text = "Otkazi"
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(312, 218)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(96, 32)
        Me.btnKnjizi.TabIndex = 10
        Me.btnKnjizi.Text = "Knjizi"
        '
        'KnjizenjeGKForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 260)
        Me.Controls.Add(Me.btnKnjizi)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.chkSaGK)
        Me.Controls.Add(Me.txtOpis)
        Me.Controls.Add(Me.lblOpis)
        Me.Controls.Add(Me.deDatNalog)
        Me.Controls.Add(Me.lblDatNalog)
        Me.Controls.Add(Me.txtNalog)
        Me.Controls.Add(Me.lblNalog)
        Me.Controls.Add(Me.lueVN)
        Me.Controls.Add(Me.lblVN)
        Me.Name = "KnjizenjeGKForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Knjizenje u glavnu knjigu"
        CType(Me.lueVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNalog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatNalog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSaGK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblNalog As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNalog As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatNalog As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatNalog As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOpis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOpis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkSaGK As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
End Class
