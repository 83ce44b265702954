<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArtikliBarKodoviForm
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
        Me.lblArtikal = New DevExpress.XtraEditors.LabelControl()
        Me.gcBarKodovi = New DevExpress.XtraGrid.GridControl()
        Me.gvBarKodovi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcBarKodovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvBarKodovi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblArtikal
        '
        Me.lblArtikal.Location = New System.Drawing.Point(12, 15)
        Me.lblArtikal.Name = "lblArtikal"
        Me.lblArtikal.Size = New System.Drawing.Size(500, 13)
        Me.lblArtikal.TabIndex = 0
        Me.lblArtikal.Text = "Artikal"
        '
        'gcBarKodovi
        '
        Me.gcBarKodovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcBarKodovi.Location = New System.Drawing.Point(12, 36)
        Me.gcBarKodovi.MainView = Me.gvBarKodovi
        Me.gcBarKodovi.Name = "gcBarKodovi"
        Me.gcBarKodovi.Size = New System.Drawing.Size(510, 352)
        Me.gcBarKodovi.TabIndex = 1
        Me.gcBarKodovi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvBarKodovi})
        '
        'gvBarKodovi
        '
        Me.gvBarKodovi.GridControl = Me.gcBarKodovi
        Me.gvBarKodovi.Name = "gvBarKodovi"
        Me.gvBarKodovi.OptionsBehavior.Editable = True
        Me.gvBarKodovi.OptionsView.ShowAutoFilterRow = True
        Me.gvBarKodovi.OptionsView.ShowGroupPanel = False
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(532, 36)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 2
        Me.btnNovi.Text = "Novi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Location = New System.Drawing.Point(532, 76)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 3
        Me.btnBrisi.Text = "Brisi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(532, 316)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 4
        Me.btnSnimi.Text = "Snimi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(532, 356)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'ArtikliBarKodoviForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.gcBarKodovi)
        Me.Controls.Add(Me.lblArtikal)
        Me.Name = "ArtikliBarKodoviForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ArtikliBarKodoviForm"
        CType(Me.gcBarKodovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvBarKodovi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblArtikal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcBarKodovi As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvBarKodovi As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
