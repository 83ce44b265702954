<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SkladAkcijeForm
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
        Me.gcAkcije = New DevExpress.XtraGrid.GridControl()
        Me.gvAkcije = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcAkcije, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAkcije, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcAkcije
        '
        Me.gcAkcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcAkcije.Location = New System.Drawing.Point(12, 12)
        Me.gcAkcije.MainView = Me.gvAkcije
        Me.gcAkcije.Name = "gcAkcije"
        Me.gcAkcije.Size = New System.Drawing.Size(670, 436)
        Me.gcAkcije.TabIndex = 0
        Me.gcAkcije.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAkcije})
        '
        'gvAkcije
        '
        Me.gvAkcije.GridControl = Me.gcAkcije
        Me.gvAkcije.Name = "gvAkcije"
        Me.gvAkcije.OptionsBehavior.Editable = True
        Me.gvAkcije.OptionsView.ShowAutoFilterRow = True
        Me.gvAkcije.OptionsView.ShowGroupPanel = False
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(692, 12)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 1
        Me.btnNovi.Text = "Novi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(692, 52)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 2
        Me.btnSnimi.Text = "Snimi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(692, 92)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 3
        Me.btnBrisi.Text = "Brisi"
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(692, 132)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(96, 32)
        Me.btnOsvjezi.TabIndex = 4
        Me.btnOsvjezi.Text = "Osvjezi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(692, 416)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'SkladAkcijeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 460)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.gcAkcije)
        Me.Name = "SkladAkcijeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SkladAkcijeForm"
        CType(Me.gcAkcije, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAkcije, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcAkcije As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAkcije As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
