<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DashboardRasporedForm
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
        Me.lblNaslov = New DevExpress.XtraEditors.LabelControl()
        Me.lblMjesto1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMjesto1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMjesto2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMjesto2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMjesto3 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMjesto3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMjesto4 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMjesto4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMjesto5 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMjesto5 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMjesto6 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMjesto6 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboMjesto1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMjesto2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMjesto3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMjesto4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMjesto5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMjesto6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNaslov
        '
        Me.lblNaslov.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNaslov.Location = New System.Drawing.Point(12, 8)
        Me.lblNaslov.Name = "lblNaslov"
        Me.lblNaslov.Size = New System.Drawing.Size(536, 13)
        Me.lblNaslov.TabIndex = 0
        Me.lblNaslov.Text = "Panel na svakom mjestu dashboarda"
        '
        'lblMjesto1
        '
        Me.lblMjesto1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMjesto1.Location = New System.Drawing.Point(12, 30)
        Me.lblMjesto1.Name = "lblMjesto1"
        Me.lblMjesto1.Size = New System.Drawing.Size(170, 13)
        Me.lblMjesto1.TabIndex = 1
        Me.lblMjesto1.Text = "1. red, 1. kolona"
        '
        'cboMjesto1
        '
        Me.cboMjesto1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboMjesto1.Location = New System.Drawing.Point(12, 46)
        Me.cboMjesto1.Name = "cboMjesto1"
        Me.cboMjesto1.Size = New System.Drawing.Size(170, 20)
        Me.cboMjesto1.TabIndex = 2
        Me.cboMjesto1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'lblMjesto2
        '
        Me.lblMjesto2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMjesto2.Location = New System.Drawing.Point(192, 30)
        Me.lblMjesto2.Name = "lblMjesto2"
        Me.lblMjesto2.Size = New System.Drawing.Size(170, 13)
        Me.lblMjesto2.TabIndex = 3
        Me.lblMjesto2.Text = "1. red, 2. kolona"
        '
        'cboMjesto2
        '
        Me.cboMjesto2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboMjesto2.Location = New System.Drawing.Point(192, 46)
        Me.cboMjesto2.Name = "cboMjesto2"
        Me.cboMjesto2.Size = New System.Drawing.Size(170, 20)
        Me.cboMjesto2.TabIndex = 4
        Me.cboMjesto2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'lblMjesto3
        '
        Me.lblMjesto3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMjesto3.Location = New System.Drawing.Point(372, 30)
        Me.lblMjesto3.Name = "lblMjesto3"
        Me.lblMjesto3.Size = New System.Drawing.Size(170, 13)
        Me.lblMjesto3.TabIndex = 5
        Me.lblMjesto3.Text = "1. red, 3. kolona"
        '
        'cboMjesto3
        '
        Me.cboMjesto3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboMjesto3.Location = New System.Drawing.Point(372, 46)
        Me.cboMjesto3.Name = "cboMjesto3"
        Me.cboMjesto3.Size = New System.Drawing.Size(170, 20)
        Me.cboMjesto3.TabIndex = 6
        Me.cboMjesto3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'lblMjesto4
        '
        Me.lblMjesto4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMjesto4.Location = New System.Drawing.Point(12, 80)
        Me.lblMjesto4.Name = "lblMjesto4"
        Me.lblMjesto4.Size = New System.Drawing.Size(170, 13)
        Me.lblMjesto4.TabIndex = 7
        Me.lblMjesto4.Text = "2. red, 1. kolona"
        '
        'cboMjesto4
        '
        Me.cboMjesto4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboMjesto4.Location = New System.Drawing.Point(12, 96)
        Me.cboMjesto4.Name = "cboMjesto4"
        Me.cboMjesto4.Size = New System.Drawing.Size(170, 20)
        Me.cboMjesto4.TabIndex = 8
        Me.cboMjesto4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'lblMjesto5
        '
        Me.lblMjesto5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMjesto5.Location = New System.Drawing.Point(192, 80)
        Me.lblMjesto5.Name = "lblMjesto5"
        Me.lblMjesto5.Size = New System.Drawing.Size(170, 13)
        Me.lblMjesto5.TabIndex = 9
        Me.lblMjesto5.Text = "2. red, 2. kolona"
        '
        'cboMjesto5
        '
        Me.cboMjesto5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboMjesto5.Location = New System.Drawing.Point(192, 96)
        Me.cboMjesto5.Name = "cboMjesto5"
        Me.cboMjesto5.Size = New System.Drawing.Size(170, 20)
        Me.cboMjesto5.TabIndex = 10
        Me.cboMjesto5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'lblMjesto6
        '
        Me.lblMjesto6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMjesto6.Location = New System.Drawing.Point(372, 80)
        Me.lblMjesto6.Name = "lblMjesto6"
        Me.lblMjesto6.Size = New System.Drawing.Size(170, 13)
        Me.lblMjesto6.TabIndex = 11
        Me.lblMjesto6.Text = "2. red, 3. kolona"
        '
        'cboMjesto6
        '
        Me.cboMjesto6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboMjesto6.Location = New System.Drawing.Point(372, 96)
        Me.cboMjesto6.Name = "cboMjesto6"
        Me.cboMjesto6.Size = New System.Drawing.Size(170, 20)
        Me.cboMjesto6.TabIndex = 12
        Me.cboMjesto6.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(372, 156)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(85, 23)
        Me.btnSnimi.TabIndex = 13
        Me.btnSnimi.Text = "Snimi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(463, 156)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 14
        Me.btnIzlaz.Text = "Izlaz"
        '
        'DashboardRasporedForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 190)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.cboMjesto6)
        Me.Controls.Add(Me.lblMjesto6)
        Me.Controls.Add(Me.cboMjesto5)
        Me.Controls.Add(Me.lblMjesto5)
        Me.Controls.Add(Me.cboMjesto4)
        Me.Controls.Add(Me.lblMjesto4)
        Me.Controls.Add(Me.cboMjesto3)
        Me.Controls.Add(Me.lblMjesto3)
        Me.Controls.Add(Me.cboMjesto2)
        Me.Controls.Add(Me.lblMjesto2)
        Me.Controls.Add(Me.cboMjesto1)
        Me.Controls.Add(Me.lblMjesto1)
        Me.Controls.Add(Me.lblNaslov)
        Me.Name = "DashboardRasporedForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Raspored dashboarda"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        CType(Me.cboMjesto1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMjesto2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMjesto3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMjesto4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMjesto5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMjesto6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblNaslov As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMjesto1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMjesto1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMjesto2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMjesto2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMjesto3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMjesto3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMjesto4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMjesto4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMjesto5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMjesto5 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMjesto6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMjesto6 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
