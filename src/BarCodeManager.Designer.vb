<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BarCodeManager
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
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.gcBarKodovi = New DevExpress.XtraGrid.GridControl()
        Me.gvBarKodovi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisiSve = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKnjiga = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcBarKodovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvBarKodovi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(12, 15)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(400, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "0"
        '
        'gcBarKodovi
        '
        Me.gcBarKodovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcBarKodovi.Location = New System.Drawing.Point(12, 36)
        Me.gcBarKodovi.MainView = Me.gvBarKodovi
        Me.gcBarKodovi.Name = "gcBarKodovi"
        Me.gcBarKodovi.Size = New System.Drawing.Size(630, 432)
        Me.gcBarKodovi.TabIndex = 1
        Me.gcBarKodovi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvBarKodovi})
        '
        'gvBarKodovi
        '
        Me.gvBarKodovi.GridControl = Me.gcBarKodovi
        Me.gvBarKodovi.Name = "gvBarKodovi"
        Me.gvBarKodovi.OptionsBehavior.Editable = False
        Me.gvBarKodovi.OptionsView.ShowAutoFilterRow = True
        Me.gvBarKodovi.OptionsView.ShowGroupPanel = False
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(652, 36)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(96, 32)
        Me.btnOsvjezi.TabIndex = 2
        Me.btnOsvjezi.Text = "Osvjezi"
        '
        'btnImport
        '
        Me.btnImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImport.Location = New System.Drawing.Point(652, 76)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(96, 32)
        Me.btnImport.TabIndex = 3
        Me.btnImport.Text = "Import CSV"
        '
        'btnBrisiSve
        '
        Me.btnBrisiSve.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisiSve.Location = New System.Drawing.Point(652, 116)
        Me.btnBrisiSve.Name = "btnBrisiSve"
        Me.btnBrisiSve.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisiSve.TabIndex = 4
        Me.btnBrisiSve.Text = "Brisi sve"
        '
        'btnKnjiga
        '
        Me.btnKnjiga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKnjiga.Location = New System.Drawing.Point(652, 156)
        Me.btnKnjiga.Name = "btnKnjiga"
        Me.btnKnjiga.Size = New System.Drawing.Size(96, 32)
        Me.btnKnjiga.TabIndex = 5
        Me.btnKnjiga.Text = "Knjiga"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(652, 396)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 6
        Me.btnExport.Text = "Export"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(652, 436)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'BarCodeManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnKnjiga)
        Me.Controls.Add(Me.btnBrisiSve)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.gcBarKodovi)
        Me.Controls.Add(Me.lblBroj)
        Me.Name = "BarCodeManager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BarCodeManager"
        CType(Me.gcBarKodovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvBarKodovi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblBroj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcBarKodovi As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvBarKodovi As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisiSve As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKnjiga As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
