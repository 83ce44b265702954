<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaktureSCHPregledForm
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
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.gView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrihvati = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.gView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(606, 341)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gView})
        '
        'gView
        '
        Me.gView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gView.GridControl = Me.GControl
        Me.gView.Name = "gView"
        Me.gView.OptionsNavigation.UseTabKey = False
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 359)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(92, 32)
        Me.btnOtkazi.TabIndex = 1
        Me.btnOtkazi.Text = "otkazi"
        '
        'btnPrihvati
        '
        Me.btnPrihvati.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrihvati.Location = New System.Drawing.Point(526, 359)
        Me.btnPrihvati.Name = "btnPrihvati"
        Me.btnPrihvati.Size = New System.Drawing.Size(92, 32)
        Me.btnPrihvati.TabIndex = 2
        Me.btnPrihvati.Text = "prihvati"
        '
        'FaktureSCHPregledForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(630, 403)
        Me.Controls.Add(Me.btnPrihvati)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.GControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FaktureSCHPregledForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaktureSCHPregledForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents gView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrihvati As DevExpress.XtraEditors.SimpleButton
End Class
