<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NivelacijaCopyForm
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
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.dtDatum = New DevExpress.XtraEditors.DateEdit()
        Me.gcSkladista = New DevExpress.XtraGrid.GridControl()
        Me.gvSkladista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnKopiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dtDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(12, 15)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(90, 13)
        Me.lblDatum.TabIndex = 0
        Me.lblDatum.Text = "Datum"
        '
        'dtDatum
        '
        Me.dtDatum.EditValue = Nothing
        Me.dtDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDatum.EnterMoveNextControl = True
        Me.dtDatum.Location = New System.Drawing.Point(110, 12)
        Me.dtDatum.Name = "dtDatum"
        Me.dtDatum.Size = New System.Drawing.Size(120, 20)
        Me.dtDatum.TabIndex = 1
        '
        'gcSkladista
        '
        Me.gcSkladista.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcSkladista.Location = New System.Drawing.Point(12, 44)
        Me.gcSkladista.MainView = Me.gvSkladista
        Me.gcSkladista.Name = "gcSkladista"
        Me.gcSkladista.Size = New System.Drawing.Size(330, 364)
        Me.gcSkladista.TabIndex = 2
        Me.gcSkladista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSkladista})
        '
        'gvSkladista
        '
        Me.gvSkladista.GridControl = Me.gcSkladista
        Me.gvSkladista.Name = "gvSkladista"
        Me.gvSkladista.OptionsBehavior.Editable = False
        Me.gvSkladista.OptionsSelection.MultiSelect = True
        Me.gvSkladista.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvSkladista.OptionsView.ShowAutoFilterRow = True
        Me.gvSkladista.OptionsView.ShowGroupPanel = False
        '
        'btnKopiraj
        '
        Me.btnKopiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKopiraj.Location = New System.Drawing.Point(352, 336)
        Me.btnKopiraj.Name = "btnKopiraj"
        Me.btnKopiraj.Size = New System.Drawing.Size(96, 32)
        Me.btnKopiraj.TabIndex = 3
        Me.btnKopiraj.Text = "Kopiraj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(352, 376)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 4
        Me.btnIzlaz.Text = "Izlaz"
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '
        'NivelacijaCopyForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 420)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKopiraj)
        Me.Controls.Add(Me.gcSkladista)
        Me.Controls.Add(Me.dtDatum)
        Me.Controls.Add(Me.lblDatum)
        Me.Name = "NivelacijaCopyForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NivelacijaCopyForm"
        CType(Me.dtDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents gcSkladista As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSkladista As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnKopiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
