<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMServisnaForm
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
        Me.lblPoruka = New DevExpress.XtraEditors.LabelControl()
        Me.gcPrenos = New DevExpress.XtraGrid.GridControl()
        Me.gvPrenos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcPrenos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPrenos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPoruka
        '
        Me.lblPoruka.Location = New System.Drawing.Point(12, 12)
        Me.lblPoruka.Name = "lblPoruka"
        Me.lblPoruka.Size = New System.Drawing.Size(570, 13)
        Me.lblPoruka.TabIndex = 0
        Me.lblPoruka.Text = ""
        '
        'gcPrenos
        '
        Me.gcPrenos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPrenos.Location = New System.Drawing.Point(12, 34)
        Me.gcPrenos.MainView = Me.gvPrenos
        Me.gcPrenos.Name = "gcPrenos"
        Me.gcPrenos.Size = New System.Drawing.Size(570, 374)
        Me.gcPrenos.TabIndex = 1
        Me.gcPrenos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrenos})
        '
        'gvPrenos
        '
        Me.gvPrenos.GridControl = Me.gcPrenos
        Me.gvPrenos.Name = "gvPrenos"
        Me.gvPrenos.OptionsBehavior.Editable = False
        Me.gvPrenos.OptionsView.ShowAutoFilterRow = True
        Me.gvPrenos.OptionsView.ShowGroupPanel = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(592, 376)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 2
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'RMServisnaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 420)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.gcPrenos)
        Me.Controls.Add(Me.lblPoruka)
        Me.Name = "RMServisnaForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMServisnaForm"
        CType(Me.gcPrenos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPrenos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblPoruka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcPrenos As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrenos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
