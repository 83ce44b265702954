<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CjenDobavImportForm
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
        Me.lblDatoteka = New DevExpress.XtraEditors.LabelControl()
        Me.gcImport = New DevExpress.XtraGrid.GridControl()
        Me.gvImport = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.btnImport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcImport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDatoteka
        '
        Me.lblDatoteka.Location = New System.Drawing.Point(12, 15)
        Me.lblDatoteka.Name = "lblDatoteka"
        Me.lblDatoteka.Size = New System.Drawing.Size(700, 13)
        Me.lblDatoteka.TabIndex = 0
        Me.lblDatoteka.Text = "Datoteka"
        '
        'gcImport
        '
        Me.gcImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcImport.Location = New System.Drawing.Point(12, 36)
        Me.gcImport.MainView = Me.gvImport
        Me.gcImport.Name = "gcImport"
        Me.gcImport.Size = New System.Drawing.Size(670, 432)
        Me.gcImport.TabIndex = 1
        Me.gcImport.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvImport})
        '
        'gvImport
        '
        Me.gvImport.GridControl = Me.gcImport
        Me.gvImport.Name = "gvImport"
        Me.gvImport.OptionsBehavior.Editable = False
        Me.gvImport.OptionsView.ShowAutoFilterRow = True
        Me.gvImport.OptionsView.ShowGroupPanel = False
        '
        'lblBroj
        '
        Me.lblBroj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBroj.Location = New System.Drawing.Point(692, 300)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(96, 13)
        Me.lblBroj.TabIndex = 2
        Me.lblBroj.Text = "0"
        '
        'btnImport
        '
        Me.btnImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImport.Location = New System.Drawing.Point(692, 396)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(96, 32)
        Me.btnImport.TabIndex = 3
        Me.btnImport.Text = "Import"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(692, 436)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 4
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'CjenDobavImportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 480)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.lblBroj)
        Me.Controls.Add(Me.gcImport)
        Me.Controls.Add(Me.lblDatoteka)
        Me.Name = "CjenDobavImportForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CjenDobavImportForm"
        CType(Me.gcImport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDatoteka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcImport As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvImport As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblBroj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
