<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMPromjenaStatusaPredracuna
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
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.cboStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.gcPredracuni = New DevExpress.XtraGrid.GridControl()
        Me.gvPredracuni = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPromijeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPredracuni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPredracuni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(12, 15)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(90, 13)
        Me.lblStatus.TabIndex = 0
        Me.lblStatus.Text = "Status isporuke"
        '
        'cboStatus
        '
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStatus.EnterMoveNextControl = True
        Me.cboStatus.Location = New System.Drawing.Point(110, 12)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(220, 20)
        Me.cboStatus.TabIndex = 1
        '
        'gcPredracuni
        '
        Me.gcPredracuni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPredracuni.Location = New System.Drawing.Point(12, 40)
        Me.gcPredracuni.MainView = Me.gvPredracuni
        Me.gcPredracuni.Name = "gcPredracuni"
        Me.gcPredracuni.Size = New System.Drawing.Size(570, 388)
        Me.gcPredracuni.TabIndex = 2
        Me.gcPredracuni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPredracuni})
        '
        'gvPredracuni
        '
        Me.gvPredracuni.GridControl = Me.gcPredracuni
        Me.gvPredracuni.Name = "gvPredracuni"
        Me.gvPredracuni.OptionsBehavior.Editable = False
        Me.gvPredracuni.OptionsSelection.MultiSelect = True
        Me.gvPredracuni.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvPredracuni.OptionsView.ShowAutoFilterRow = True
        Me.gvPredracuni.OptionsView.ShowGroupPanel = False
        '
        'btnPromijeni
        '
        Me.btnPromijeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPromijeni.Location = New System.Drawing.Point(592, 356)
        Me.btnPromijeni.Name = "btnPromijeni"
        Me.btnPromijeni.Size = New System.Drawing.Size(96, 32)
        Me.btnPromijeni.TabIndex = 3
        Me.btnPromijeni.Text = "Promijeni"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(592, 396)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 4
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'RMPromjenaStatusaPredracuna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 440)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPromijeni)
        Me.Controls.Add(Me.gcPredracuni)
        Me.Controls.Add(Me.cboStatus)
        Me.Controls.Add(Me.lblStatus)
        Me.Name = "RMPromjenaStatusaPredracuna"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMPromjenaStatusaPredracuna"
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPredracuni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPredracuni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents gcPredracuni As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPredracuni As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPromijeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
