<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NarudzbeDobavWizardPregled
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
        Me.lblDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.lueDobavljac = New DevExpress.XtraEditors.LookUpEdit()
        Me.gcPregled = New DevExpress.XtraGrid.GridControl()
        Me.gvPregled = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.lueDobavljac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPregled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPregled, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDobavljac
        '
        Me.lblDobavljac.Location = New System.Drawing.Point(12, 15)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Size = New System.Drawing.Size(80, 13)
        Me.lblDobavljac.TabIndex = 0
        Me.lblDobavljac.Text = "Dobavljac"
        '
        'lueDobavljac
        '
        Me.lueDobavljac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueDobavljac.Properties.NullText = ""
        Me.lueDobavljac.EnterMoveNextControl = True
        Me.lueDobavljac.Location = New System.Drawing.Point(100, 12)
        Me.lueDobavljac.Name = "lueDobavljac"
        Me.lueDobavljac.Size = New System.Drawing.Size(300, 20)
        Me.lueDobavljac.TabIndex = 1
        '
        'gcPregled
        '
        Me.gcPregled.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPregled.Location = New System.Drawing.Point(12, 44)
        Me.gcPregled.MainView = Me.gvPregled
        Me.gcPregled.Name = "gcPregled"
        Me.gcPregled.Size = New System.Drawing.Size(768, 444)
        Me.gcPregled.TabIndex = 2
        Me.gcPregled.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPregled})
        '
        'gvPregled
        '
        Me.gvPregled.GridControl = Me.gcPregled
        Me.gvPregled.Name = "gvPregled"
        Me.gvPregled.OptionsBehavior.Editable = False
        Me.gvPregled.OptionsView.ShowAutoFilterRow = True
        Me.gvPregled.OptionsView.ShowGroupPanel = False
        Me.gvPregled.OptionsView.ShowFooter = True
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrikazi.Location = New System.Drawing.Point(792, 336)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(96, 32)
        Me.btnPrikazi.TabIndex = 3
        Me.btnPrikazi.Text = "Prikazi"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Location = New System.Drawing.Point(792, 376)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 32)
        Me.btnExport.TabIndex = 4
        Me.btnExport.Text = "Export"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(792, 456)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'NarudzbeDobavWizardPregled
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.gcPregled)
        Me.Controls.Add(Me.lueDobavljac)
        Me.Controls.Add(Me.lblDobavljac)
        Me.Name = "NarudzbeDobavWizardPregled"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NarudzbeDobavWizardPregled"
        CType(Me.lueDobavljac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPregled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPregled, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDobavljac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueDobavljac As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents gcPregled As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPregled As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
