<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CjenovnikServisiForm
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
        Me.lblServis = New DevExpress.XtraEditors.LabelControl()
        Me.cboServis = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblVrijednost = New DevExpress.XtraEditors.LabelControl()
        Me.spnVrijednost = New DevExpress.XtraEditors.SpinEdit()
        Me.lblSkladisteNa = New DevExpress.XtraEditors.LabelControl()
        Me.lueSkladisteNa = New DevExpress.XtraEditors.LookUpEdit()
        Me.gcCijene = New DevExpress.XtraGrid.GridControl()
        Me.gvCijene = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnIzvrsi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboServis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnVrijednost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lueSkladisteNa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCijene, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCijene, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblServis
        '
        Me.lblServis.Location = New System.Drawing.Point(12, 15)
        Me.lblServis.Name = "lblServis"
        Me.lblServis.Size = New System.Drawing.Size(60, 13)
        Me.lblServis.TabIndex = 0
        Me.lblServis.Text = "Servis"
        '
        'cboServis
        '
        Me.cboServis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboServis.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboServis.EnterMoveNextControl = True
        Me.cboServis.Location = New System.Drawing.Point(80, 12)
        Me.cboServis.Name = "cboServis"
        Me.cboServis.Size = New System.Drawing.Size(220, 20)
        Me.cboServis.TabIndex = 1
        '
        'lblVrijednost
        '
        Me.lblVrijednost.Location = New System.Drawing.Point(312, 15)
        Me.lblVrijednost.Name = "lblVrijednost"
        Me.lblVrijednost.Size = New System.Drawing.Size(70, 13)
        Me.lblVrijednost.TabIndex = 2
        Me.lblVrijednost.Text = "Vrijednost"
        '
        'spnVrijednost
        '
        Me.spnVrijednost.EnterMoveNextControl = True
        Me.spnVrijednost.Location = New System.Drawing.Point(386, 12)
        Me.spnVrijednost.Name = "spnVrijednost"
        Me.spnVrijednost.Size = New System.Drawing.Size(100, 20)
        Me.spnVrijednost.TabIndex = 3
        '
        'lblSkladisteNa
        '
        Me.lblSkladisteNa.Location = New System.Drawing.Point(498, 15)
        Me.lblSkladisteNa.Name = "lblSkladisteNa"
        Me.lblSkladisteNa.Size = New System.Drawing.Size(80, 13)
        Me.lblSkladisteNa.TabIndex = 4
        Me.lblSkladisteNa.Text = "Na skladiste"
        '
        'lueSkladisteNa
        '
        Me.lueSkladisteNa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueSkladisteNa.Properties.NullText = ""
        Me.lueSkladisteNa.EnterMoveNextControl = True
        Me.lueSkladisteNa.Location = New System.Drawing.Point(582, 12)
        Me.lueSkladisteNa.Name = "lueSkladisteNa"
        Me.lueSkladisteNa.Size = New System.Drawing.Size(200, 20)
        Me.lueSkladisteNa.TabIndex = 5
        '
        'gcCijene
        '
        Me.gcCijene.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcCijene.Location = New System.Drawing.Point(12, 44)
        Me.gcCijene.MainView = Me.gvCijene
        Me.gcCijene.Name = "gcCijene"
        Me.gcCijene.Size = New System.Drawing.Size(768, 444)
        Me.gcCijene.TabIndex = 6
        Me.gcCijene.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCijene})
        '
        'gvCijene
        '
        Me.gvCijene.GridControl = Me.gcCijene
        Me.gvCijene.Name = "gvCijene"
        Me.gvCijene.OptionsBehavior.Editable = False
        Me.gvCijene.OptionsSelection.MultiSelect = True
        Me.gvCijene.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvCijene.OptionsView.ShowAutoFilterRow = True
        Me.gvCijene.OptionsView.ShowGroupPanel = False
        '
        'btnIzvrsi
        '
        Me.btnIzvrsi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzvrsi.Location = New System.Drawing.Point(792, 416)
        Me.btnIzvrsi.Name = "btnIzvrsi"
        Me.btnIzvrsi.Size = New System.Drawing.Size(96, 32)
        Me.btnIzvrsi.TabIndex = 7
        Me.btnIzvrsi.Text = "Izvrsi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(792, 456)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 8
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'CjenovnikServisiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnIzvrsi)
        Me.Controls.Add(Me.gcCijene)
        Me.Controls.Add(Me.lueSkladisteNa)
        Me.Controls.Add(Me.lblSkladisteNa)
        Me.Controls.Add(Me.spnVrijednost)
        Me.Controls.Add(Me.lblVrijednost)
        Me.Controls.Add(Me.cboServis)
        Me.Controls.Add(Me.lblServis)
        Me.Name = "CjenovnikServisiForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CjenovnikServisiForm"
        CType(Me.cboServis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnVrijednost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lueSkladisteNa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCijene, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCijene, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblServis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboServis As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblVrijednost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnVrijednost As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblSkladisteNa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lueSkladisteNa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents gcCijene As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCijene As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnIzvrsi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
