<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GK_SS_UpitnaNalozi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GK_SS_UpitnaNalozi))
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.cboGodine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGKM_GODINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVN_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.cboGodine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 335)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 3
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrint.Location = New System.Drawing.Point(477, 335)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "printaJ"
        '
        'cboGodine
        '
        Me.cboGodine.EnterMoveNextControl = True
        Me.cboGodine.Location = New System.Drawing.Point(12, 12)
        Me.cboGodine.Name = "cboGodine"
        Me.cboGodine.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboGodine.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboGodine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodine.Size = New System.Drawing.Size(110, 20)
        Me.cboGodine.TabIndex = 4
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 38)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(561, 291)
        Me.GCC.TabIndex = 5
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGKM_GODINA, Me.colGKM_VN, Me.colGKM_NALOG, Me.colGKM_DATNALOG, Me.colVN_NAZIV})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsMenu.EnableColumnMenu = False
        Me.GView.OptionsMenu.EnableFooterMenu = False
        Me.GView.OptionsMenu.EnableGroupPanelMenu = False
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colGKM_GODINA
        '
        Me.colGKM_GODINA.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_GODINA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_GODINA.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_GODINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_GODINA.Caption = "GKM_GODINA"
        Me.colGKM_GODINA.FieldName = "GODINA"
        Me.colGKM_GODINA.Name = "colGKM_GODINA"
        Me.colGKM_GODINA.OptionsColumn.AllowEdit = False
        Me.colGKM_GODINA.OptionsColumn.AllowFocus = False
        Me.colGKM_GODINA.OptionsColumn.FixedWidth = True
        Me.colGKM_GODINA.OptionsColumn.ShowInCustomizationForm = False
        Me.colGKM_GODINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_GODINA.Width = 70
        '
        'colGKM_VN
        '
        Me.colGKM_VN.Caption = "GKM_VN"
        Me.colGKM_VN.FieldName = "VN"
        Me.colGKM_VN.Name = "colGKM_VN"
        Me.colGKM_VN.OptionsColumn.AllowEdit = False
        Me.colGKM_VN.OptionsColumn.AllowFocus = False
        Me.colGKM_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_VN.Visible = True
        Me.colGKM_VN.VisibleIndex = 1
        Me.colGKM_VN.Width = 101
        '
        'colGKM_NALOG
        '
        Me.colGKM_NALOG.Caption = "GKM_NALOG"
        Me.colGKM_NALOG.FieldName = "NALOG"
        Me.colGKM_NALOG.Name = "colGKM_NALOG"
        Me.colGKM_NALOG.OptionsColumn.AllowEdit = False
        Me.colGKM_NALOG.OptionsColumn.AllowFocus = False
        Me.colGKM_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_NALOG.Visible = True
        Me.colGKM_NALOG.VisibleIndex = 2
        Me.colGKM_NALOG.Width = 109
        '
        'colGKM_DATNALOG
        '
        Me.colGKM_DATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_DATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_DATNALOG.Caption = "GKM_DATNALOG"
        Me.colGKM_DATNALOG.FieldName = "DATNALOG"
        Me.colGKM_DATNALOG.Name = "colGKM_DATNALOG"
        Me.colGKM_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colGKM_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colGKM_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGKM_DATNALOG.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        Me.colGKM_DATNALOG.Visible = True
        Me.colGKM_DATNALOG.VisibleIndex = 3
        Me.colGKM_DATNALOG.Width = 107
        '
        'colVN_NAZIV
        '
        Me.colVN_NAZIV.Caption = "VN_NAZIV"
        Me.colVN_NAZIV.FieldName = "VN_NAZIV"
        Me.colVN_NAZIV.Name = "colVN_NAZIV"
        Me.colVN_NAZIV.OptionsColumn.AllowEdit = False
        Me.colVN_NAZIV.OptionsColumn.AllowFocus = False
        Me.colVN_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVN_NAZIV.Visible = True
        Me.colVN_NAZIV.VisibleIndex = 4
        Me.colVN_NAZIV.Width = 312
        '
        'GK_SS_UpitnaNalozi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(585, 379)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.cboGodine)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnIzlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("GK_SS_UpitnaNalozi.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GK_SS_UpitnaNalozi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GK_SS_UpitnaNalozi"
        CType(Me.cboGodine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboGodine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGKM_GODINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVN_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
End Class
