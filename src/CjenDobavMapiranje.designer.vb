<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CjenDobavMapiranje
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CjenDobavMapiranje))
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LBRezultat = New DevExpress.XtraEditors.ListBoxControl()
        Me.btnMapiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRazduzi = New DevExpress.XtraEditors.SimpleButton()
        Me.LBBaza = New DevExpress.XtraEditors.ListBoxControl()
        Me.LBExcel = New DevExpress.XtraEditors.ListBoxControl()
        Me.lblMapiranje = New DevExpress.XtraEditors.LabelControl()
        CType(Me.LBRezultat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LBBaza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LBExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Enabled = False
        Me.btnSnimi.Location = New System.Drawing.Point(472, 463)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(112, 32)
        Me.btnSnimi.TabIndex = 3
        Me.btnSnimi.Text = "snimi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 463)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(112, 32)
        Me.btnIzlaz.TabIndex = 4
        Me.btnIzlaz.Text = "izlaz"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl1.TabIndex = 6
        Me.LabelControl1.Text = "Baza"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(295, 18)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(25, 13)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Excel"
        '
        'LBRezultat
        '
        Me.LBRezultat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBRezultat.Location = New System.Drawing.Point(12, 274)
        Me.LBRezultat.Name = "LBRezultat"
        Me.LBRezultat.Size = New System.Drawing.Size(572, 183)
        Me.LBRezultat.TabIndex = 10
        '
        'btnMapiraj
        '
        Me.btnMapiraj.Image = CType(resources.GetObject("btnMapiraj.Image"), System.Drawing.Image)
        Me.btnMapiraj.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnMapiraj.Location = New System.Drawing.Point(295, 232)
        Me.btnMapiraj.Name = "btnMapiraj"
        Me.btnMapiraj.Size = New System.Drawing.Size(36, 36)
        Me.btnMapiraj.TabIndex = 16
        '
        'btnRazduzi
        '
        Me.btnRazduzi.Image = CType(resources.GetObject("btnRazduzi.Image"), System.Drawing.Image)
        Me.btnRazduzi.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnRazduzi.Location = New System.Drawing.Point(253, 232)
        Me.btnRazduzi.Name = "btnRazduzi"
        Me.btnRazduzi.Size = New System.Drawing.Size(36, 36)
        Me.btnRazduzi.TabIndex = 15
        '
        'LBBaza
        '
        Me.LBBaza.Location = New System.Drawing.Point(12, 37)
        Me.LBBaza.Name = "LBBaza"
        Me.LBBaza.Size = New System.Drawing.Size(277, 189)
        Me.LBBaza.TabIndex = 17
        '
        'LBExcel
        '
        Me.LBExcel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBExcel.Location = New System.Drawing.Point(295, 37)
        Me.LBExcel.Name = "LBExcel"
        Me.LBExcel.Size = New System.Drawing.Size(289, 189)
        Me.LBExcel.TabIndex = 18
        '
        'lblMapiranje
        '
        Me.lblMapiranje.Location = New System.Drawing.Point(12, 255)
        Me.lblMapiranje.Name = "lblMapiranje"
        Me.lblMapiranje.Size = New System.Drawing.Size(47, 13)
        Me.lblMapiranje.TabIndex = 19
        Me.lblMapiranje.Text = "mapiranje"
        '
        'CjenDobavMapiranje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(596, 507)
        Me.Controls.Add(Me.lblMapiranje)
        Me.Controls.Add(Me.LBExcel)
        Me.Controls.Add(Me.LBBaza)
        Me.Controls.Add(Me.btnMapiraj)
        Me.Controls.Add(Me.btnRazduzi)
        Me.Controls.Add(Me.LBRezultat)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 510)
        Me.Name = "CjenDobavMapiranje"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CjenDobavMapiranje"
        CType(Me.LBRezultat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LBBaza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LBExcel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LBRezultat As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents btnMapiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRazduzi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LBBaza As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LBExcel As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lblMapiranje As DevExpress.XtraEditors.LabelControl
End Class
