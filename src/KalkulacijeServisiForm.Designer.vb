<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KalkulacijeServisiForm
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
        Me.lblNaDan = New DevExpress.XtraEditors.LabelControl()
        Me.dtNaDan = New DevExpress.XtraEditors.DateEdit()
        Me.chkPoStavkama = New DevExpress.XtraEditors.CheckEdit()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.gcNarudzbe = New DevExpress.XtraGrid.GridControl()
        Me.gvNarudzbe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dtNaDan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPoStavkama.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcNarudzbe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvNarudzbe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNaDan
        '
        Me.lblNaDan.Location = New System.Drawing.Point(12, 15)
        Me.lblNaDan.Name = "lblNaDan"
        Me.lblNaDan.Size = New System.Drawing.Size(80, 13)
        Me.lblNaDan.TabIndex = 0
        Me.lblNaDan.Text = "Na dan"
        '
        'dtNaDan
        '
        Me.dtNaDan.EditValue = Nothing
        Me.dtNaDan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtNaDan.EnterMoveNextControl = True
        Me.dtNaDan.Location = New System.Drawing.Point(100, 12)
        Me.dtNaDan.Name = "dtNaDan"
        Me.dtNaDan.Size = New System.Drawing.Size(110, 20)
        Me.dtNaDan.TabIndex = 1
        '
        'chkPoStavkama
        '
        Me.chkPoStavkama.Location = New System.Drawing.Point(224, 13)
        Me.chkPoStavkama.Name = "chkPoStavkama"
        Me.chkPoStavkama.Properties.Caption = "Po stavkama"
        Me.chkPoStavkama.Size = New System.Drawing.Size(200, 19)
        Me.chkPoStavkama.TabIndex = 2
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Location = New System.Drawing.Point(440, 8)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(96, 28)
        Me.btnOsvjezi.TabIndex = 3
        Me.btnOsvjezi.Text = "Osvjezi"
        '
        'gcNarudzbe
        '
        Me.gcNarudzbe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcNarudzbe.Location = New System.Drawing.Point(12, 44)
        Me.gcNarudzbe.MainView = Me.gvNarudzbe
        Me.gcNarudzbe.Name = "gcNarudzbe"
        Me.gcNarudzbe.Size = New System.Drawing.Size(670, 424)
        Me.gcNarudzbe.TabIndex = 4
        Me.gcNarudzbe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvNarudzbe})
        '
        'gvNarudzbe
        '
        Me.gvNarudzbe.GridControl = Me.gcNarudzbe
        Me.gvNarudzbe.Name = "gvNarudzbe"
        Me.gvNarudzbe.OptionsBehavior.Editable = False
        Me.gvNarudzbe.OptionsSelection.MultiSelect = True
        Me.gvNarudzbe.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvNarudzbe.OptionsView.ShowAutoFilterRow = True
        Me.gvNarudzbe.OptionsView.ShowGroupPanel = False
        '
        'btnKreiraj
        '
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Location = New System.Drawing.Point(692, 396)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(96, 32)
        Me.btnKreiraj.TabIndex = 5
        Me.btnKreiraj.Text = "Kreiraj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(692, 436)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'KalkulacijeServisiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 480)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKreiraj)
        Me.Controls.Add(Me.gcNarudzbe)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.chkPoStavkama)
        Me.Controls.Add(Me.dtNaDan)
        Me.Controls.Add(Me.lblNaDan)
        Me.Name = "KalkulacijeServisiForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KalkulacijeServisiForm"
        CType(Me.dtNaDan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPoStavkama.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcNarudzbe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvNarudzbe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblNaDan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtNaDan As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkPoStavkama As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcNarudzbe As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvNarudzbe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
