<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SMTPSettingsForm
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
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSMTPHost = New DevExpress.XtraEditors.TextEdit()
        Me.txtSMTPPort = New DevExpress.XtraEditors.TextEdit()
        Me.txtSMTPUserName = New DevExpress.XtraEditors.TextEdit()
        Me.txtSMTPPassword = New DevExpress.XtraEditors.TextEdit()
        Me.txtSMTPFrom = New DevExpress.XtraEditors.TextEdit()
        Me.lblSMTPHost = New DevExpress.XtraEditors.LabelControl()
        Me.lblSMTPPort = New DevExpress.XtraEditors.LabelControl()
        Me.lblSMTPUserName = New DevExpress.XtraEditors.LabelControl()
        Me.lblSMTPPassword = New DevExpress.XtraEditors.LabelControl()
        Me.lblSMTPFrom = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtSMTPHost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMTPPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMTPUserName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMTPPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMTPFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(12, 299)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(94, 32)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "kansel"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(212, 299)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(98, 32)
        Me.btnSnimi.TabIndex = 5
        Me.btnSnimi.Text = "save"
        '
        'txtSMTPHost
        '
        Me.txtSMTPHost.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSMTPHost.EnterMoveNextControl = True
        Me.txtSMTPHost.Location = New System.Drawing.Point(12, 79)
        Me.txtSMTPHost.Name = "txtSMTPHost"
        Me.txtSMTPHost.Size = New System.Drawing.Size(298, 20)
        Me.txtSMTPHost.TabIndex = 0
        '
        'txtSMTPPort
        '
        Me.txtSMTPPort.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSMTPPort.EnterMoveNextControl = True
        Me.txtSMTPPort.Location = New System.Drawing.Point(12, 124)
        Me.txtSMTPPort.Name = "txtSMTPPort"
        Me.txtSMTPPort.Size = New System.Drawing.Size(298, 20)
        Me.txtSMTPPort.TabIndex = 1
        '
        'txtSMTPUserName
        '
        Me.txtSMTPUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSMTPUserName.EnterMoveNextControl = True
        Me.txtSMTPUserName.Location = New System.Drawing.Point(12, 169)
        Me.txtSMTPUserName.Name = "txtSMTPUserName"
        Me.txtSMTPUserName.Size = New System.Drawing.Size(298, 20)
        Me.txtSMTPUserName.TabIndex = 2
        '
        'txtSMTPPassword
        '
        Me.txtSMTPPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSMTPPassword.EnterMoveNextControl = True
        Me.txtSMTPPassword.Location = New System.Drawing.Point(12, 214)
        Me.txtSMTPPassword.Name = "txtSMTPPassword"
        Me.txtSMTPPassword.Properties.UseSystemPasswordChar = True
        Me.txtSMTPPassword.Size = New System.Drawing.Size(298, 20)
        Me.txtSMTPPassword.TabIndex = 3
        '
        'txtSMTPFrom
        '
        Me.txtSMTPFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSMTPFrom.EnterMoveNextControl = True
        Me.txtSMTPFrom.Location = New System.Drawing.Point(12, 259)
        Me.txtSMTPFrom.Name = "txtSMTPFrom"
        Me.txtSMTPFrom.Size = New System.Drawing.Size(298, 20)
        Me.txtSMTPFrom.TabIndex = 4
        '
        'lblSMTPHost
        '
        Me.lblSMTPHost.Location = New System.Drawing.Point(12, 60)
        Me.lblSMTPHost.Name = "lblSMTPHost"
        Me.lblSMTPHost.Size = New System.Drawing.Size(51, 13)
        Me.lblSMTPHost.TabIndex = 20
        Me.lblSMTPHost.Text = "SMTP Host"
        '
        'lblSMTPPort
        '
        Me.lblSMTPPort.Location = New System.Drawing.Point(12, 105)
        Me.lblSMTPPort.Name = "lblSMTPPort"
        Me.lblSMTPPort.Size = New System.Drawing.Size(49, 13)
        Me.lblSMTPPort.TabIndex = 21
        Me.lblSMTPPort.Text = "SMTP Port"
        '
        'lblSMTPUserName
        '
        Me.lblSMTPUserName.Location = New System.Drawing.Point(12, 150)
        Me.lblSMTPUserName.Name = "lblSMTPUserName"
        Me.lblSMTPUserName.Size = New System.Drawing.Size(78, 13)
        Me.lblSMTPUserName.TabIndex = 22
        Me.lblSMTPUserName.Text = "SMTP UserName"
        '
        'lblSMTPPassword
        '
        Me.lblSMTPPassword.Location = New System.Drawing.Point(12, 195)
        Me.lblSMTPPassword.Name = "lblSMTPPassword"
        Me.lblSMTPPassword.Size = New System.Drawing.Size(75, 13)
        Me.lblSMTPPassword.TabIndex = 23
        Me.lblSMTPPassword.Text = "SMTP Password"
        '
        'lblSMTPFrom
        '
        Me.lblSMTPFrom.Location = New System.Drawing.Point(12, 240)
        Me.lblSMTPFrom.Name = "lblSMTPFrom"
        Me.lblSMTPFrom.Size = New System.Drawing.Size(53, 13)
        Me.lblSMTPFrom.TabIndex = 24
        Me.lblSMTPFrom.Text = "SMTP From"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(75, 12)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(162, 25)
        Me.LabelControl6.TabIndex = 25
        Me.LabelControl6.Text = "SMTP Postavke"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(112, 299)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(94, 32)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.Text = "Default"
        '
        'SMTPSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(322, 343)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.lblSMTPFrom)
        Me.Controls.Add(Me.lblSMTPPassword)
        Me.Controls.Add(Me.lblSMTPUserName)
        Me.Controls.Add(Me.lblSMTPPort)
        Me.Controls.Add(Me.lblSMTPHost)
        Me.Controls.Add(Me.txtSMTPFrom)
        Me.Controls.Add(Me.txtSMTPPassword)
        Me.Controls.Add(Me.txtSMTPUserName)
        Me.Controls.Add(Me.txtSMTPPort)
        Me.Controls.Add(Me.txtSMTPHost)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnCancel)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(324, 375)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(324, 375)
        Me.Name = "SMTPSettingsForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SMTP Postavke"
        CType(Me.txtSMTPHost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMTPPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMTPUserName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMTPPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMTPFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSMTPHost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSMTPPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSMTPUserName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSMTPPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSMTPFrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSMTPHost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSMTPPort As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSMTPUserName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSMTPPassword As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSMTPFrom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
End Class
