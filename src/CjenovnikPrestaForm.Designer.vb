<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CjenovnikPrestaForm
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtMySQLServer = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMySQLPort = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMySQLUserName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMySQLPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMySQLDatabase = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cmdMySQLTest = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtMySQLServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMySQLPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMySQLUserName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMySQLPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMySQLDatabase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cmdMySQLTest)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.txtMySQLDatabase)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.txtMySQLPassword)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.txtMySQLUserName)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txtMySQLPort)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txtMySQLServer)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(700, 227)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "MySQL Server"
        '
        'txtMySQLServer
        '
        Me.txtMySQLServer.Location = New System.Drawing.Point(161, 41)
        Me.txtMySQLServer.Name = "txtMySQLServer"
        Me.txtMySQLServer.Size = New System.Drawing.Size(269, 20)
        Me.txtMySQLServer.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(35, 44)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Server:"
        '
        'txtMySQLPort
        '
        Me.txtMySQLPort.Location = New System.Drawing.Point(161, 67)
        Me.txtMySQLPort.Name = "txtMySQLPort"
        Me.txtMySQLPort.Size = New System.Drawing.Size(269, 20)
        Me.txtMySQLPort.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(35, 70)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Port:"
        '
        'txtMySQLUserName
        '
        Me.txtMySQLUserName.Location = New System.Drawing.Point(161, 93)
        Me.txtMySQLUserName.Name = "txtMySQLUserName"
        Me.txtMySQLUserName.Size = New System.Drawing.Size(269, 20)
        Me.txtMySQLUserName.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(35, 96)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "User Name:"
        '
        'txtMySQLPassword
        '
        Me.txtMySQLPassword.Location = New System.Drawing.Point(161, 119)
        Me.txtMySQLPassword.Name = "txtMySQLPassword"
        Me.txtMySQLPassword.Size = New System.Drawing.Size(269, 20)
        Me.txtMySQLPassword.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(35, 122)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "Password:"
        '
        'txtMySQLDatabase
        '
        Me.txtMySQLDatabase.Location = New System.Drawing.Point(161, 145)
        Me.txtMySQLDatabase.Name = "txtMySQLDatabase"
        Me.txtMySQLDatabase.Size = New System.Drawing.Size(269, 20)
        Me.txtMySQLDatabase.TabIndex = 8
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(35, 148)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "Database:"
        '
        'cmdMySQLTest
        '
        Me.cmdMySQLTest.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdMySQLTest.Location = New System.Drawing.Point(334, 179)
        Me.cmdMySQLTest.Name = "cmdMySQLTest"
        Me.cmdMySQLTest.Size = New System.Drawing.Size(96, 32)
        Me.cmdMySQLTest.TabIndex = 10
        Me.cmdMySQLTest.Text = "Test"
        '
        'CjenovnikPrestaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 539)
        Me.Controls.Add(Me.GroupControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CjenovnikPrestaForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Presta"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtMySQLServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMySQLPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMySQLUserName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMySQLPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMySQLDatabase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMySQLPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMySQLServer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMySQLDatabase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMySQLPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMySQLUserName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdMySQLTest As DevExpress.XtraEditors.SimpleButton
End Class
