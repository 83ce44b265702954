<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucKontaMjeseci
    Inherits DevExpress.XtraEditors.XtraUserControl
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
        Me.txtKonta = New DevExpress.XtraEditors.TextEdit()
        Me.seMjeseci = New DevExpress.XtraEditors.SpinEdit()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.txtKonta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMjeseci.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtKonta
        '
        Me.txtKonta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKonta.Location = New System.Drawing.Point(0, 2)
        Me.txtKonta.Name = "txtKonta"
        Me.txtKonta.Size = New System.Drawing.Size(180, 20)
        Me.txtKonta.TabIndex = 0
        '
        'seMjeseci
        '
        Me.seMjeseci.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seMjeseci.Location = New System.Drawing.Point(184, 2)
        Me.seMjeseci.Name = "seMjeseci"
        Me.seMjeseci.Size = New System.Drawing.Size(50, 20)
        Me.seMjeseci.TabIndex = 1
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(238, 0)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(70, 24)
        Me.btnOsvjezi.TabIndex = 2
        Me.btnOsvjezi.Text = "Osvjezi"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(0, 26)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(364, 279)
        Me.GControl.TabIndex = 3
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'ucKontaMjeseci
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Size = New System.Drawing.Size(364, 305)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.seMjeseci)
        Me.Controls.Add(Me.txtKonta)
        Me.Name = "ucKontaMjeseci"
        CType(Me.txtKonta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMjeseci.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtKonta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents seMjeseci As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
End Class
