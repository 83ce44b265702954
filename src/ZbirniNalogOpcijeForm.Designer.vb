<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZbirniNalogOpcijeForm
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
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNastavi = New DevExpress.XtraEditors.SimpleButton()
        Me.GCKonta = New DevExpress.XtraGrid.GridControl()
        Me.GVKonta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKonto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOpisKonta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.ceZadrziObrJed = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GCKonta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVKonta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceZadrziObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 361)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnNastavi
        '
        Me.btnNastavi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNastavi.Appearance.Options.UseTextOptions = True
        Me.btnNastavi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnNastavi.Location = New System.Drawing.Point(311, 361)
        Me.btnNastavi.Name = "btnNastavi"
        Me.btnNastavi.Size = New System.Drawing.Size(96, 32)
        Me.btnNastavi.TabIndex = 9
        Me.btnNastavi.Text = "btnNastavi"
        '
        'GCKonta
        '
        Me.GCKonta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCKonta.Location = New System.Drawing.Point(12, 30)
        Me.GCKonta.MainView = Me.GVKonta
        Me.GCKonta.Name = "GCKonta"
        Me.GCKonta.Size = New System.Drawing.Size(395, 293)
        Me.GCKonta.TabIndex = 8
        Me.GCKonta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVKonta})
        '
        'GVKonta
        '
        Me.GVKonta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKonto, Me.colOpisKonta})
        Me.GVKonta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVKonta.GridControl = Me.GCKonta
        Me.GVKonta.Name = "GVKonta"
        Me.GVKonta.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVKonta.OptionsCustomization.AllowGroup = False
        Me.GVKonta.OptionsFilter.AllowFilterEditor = False
        Me.GVKonta.OptionsNavigation.UseTabKey = False
        Me.GVKonta.OptionsSelection.CheckBoxSelectorColumnWidth = 40
        Me.GVKonta.OptionsSelection.MultiSelect = True
        Me.GVKonta.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GVKonta.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVKonta.OptionsView.ShowGroupPanel = False
        Me.GVKonta.OptionsView.ShowIndicator = False
        '
        'colKonto
        '
        Me.colKonto.FieldName = "K_KONTO"
        Me.colKonto.Name = "colKonto"
        Me.colKonto.OptionsColumn.AllowEdit = False
        Me.colKonto.OptionsColumn.AllowFocus = False
        Me.colKonto.OptionsColumn.FixedWidth = True
        Me.colKonto.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colKonto.Visible = True
        Me.colKonto.VisibleIndex = 1
        '
        'colOpisKonta
        '
        Me.colOpisKonta.FieldName = "K_OPISKONTA"
        Me.colOpisKonta.Name = "colOpisKonta"
        Me.colOpisKonta.OptionsColumn.AllowEdit = False
        Me.colOpisKonta.OptionsColumn.AllowFocus = False
        Me.colOpisKonta.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOpisKonta.Visible = True
        Me.colOpisKonta.VisibleIndex = 2
        Me.colOpisKonta.Width = 387
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Location = New System.Drawing.Point(12, 9)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(318, 14)
        Me.lblNapomena.TabIndex = 14
        Me.lblNapomena.Text = "Selektirajte konta koje želite ostaviti analitički po partneru:"
        '
        'ceZadrziObrJed
        '
        Me.ceZadrziObrJed.EditValue = True
        Me.ceZadrziObrJed.EnterMoveNextControl = True
        Me.ceZadrziObrJed.Location = New System.Drawing.Point(12, 328)
        Me.ceZadrziObrJed.Name = "ceZadrziObrJed"
        Me.ceZadrziObrJed.Properties.Caption = "Zadrži Obračunske Jedinice"
        Me.ceZadrziObrJed.Size = New System.Drawing.Size(198, 20)
        Me.ceZadrziObrJed.TabIndex = 15
        '
        'ZbirniNalogOpcijeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(419, 405)
        Me.Controls.Add(Me.ceZadrziObrJed)
        Me.Controls.Add(Me.lblNapomena)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnNastavi)
        Me.Controls.Add(Me.GCKonta)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ZbirniNalogOpcijeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZbirniNalogOpcijeForm"
        CType(Me.GCKonta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVKonta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceZadrziObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNastavi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCKonta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVKonta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colKonto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOpisKonta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceZadrziObrJed As DevExpress.XtraEditors.CheckEdit
End Class
