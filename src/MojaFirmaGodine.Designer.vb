<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MojaFirmaGodine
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
        Me.GCGodine = New DevExpress.XtraGrid.GridControl()
        Me.GVGodine = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCGodine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVGodine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCGodine
        '
        Me.GCGodine.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCGodine.Location = New System.Drawing.Point(12, 12)
        Me.GCGodine.MainView = Me.GVGodine
        Me.GCGodine.Name = "GCGodine"
        Me.GCGodine.Size = New System.Drawing.Size(376, 290)
        Me.GCGodine.TabIndex = 0
        Me.GCGodine.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVGodine})
        '
        'GVGodine
        '
        Me.GVGodine.GridControl = Me.GCGodine
        Me.GVGodine.Name = "GVGodine"
        Me.GVGodine.OptionsBehavior.Editable = False
        Me.GVGodine.OptionsView.ShowGroupPanel = False
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(12, 318)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 1
        Me.btnSnimi.Text = "Snimi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(292, 318)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 2
        Me.btnIzlaz.Text = "Izlaz"
        '
        'MojaFirmaGodine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 360)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GCGodine)
        Me.Name = "MojaFirmaGodine"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Poslovne godine"
        CType(Me.GCGodine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVGodine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GCGodine As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVGodine As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
