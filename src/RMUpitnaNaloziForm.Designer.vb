<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMUpitnaNaloziForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RMUpitnaNaloziForm))
        Me.cboGodine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGKM_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVN_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCCNalozi = New DevExpress.XtraGrid.GridControl()
        Me.gViewNalozi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVN2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNALOG2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATNALOG2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboGodine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCCNalozi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gViewNalozi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboGodine
        '
        Me.cboGodine.EnterMoveNextControl = True
        Me.cboGodine.Location = New System.Drawing.Point(12, 12)
        Me.cboGodine.Name = "cboGodine"
        Me.cboGodine.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboGodine.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboGodine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodine.Size = New System.Drawing.Size(249, 20)
        Me.cboGodine.TabIndex = 5
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 38)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(249, 340)
        Me.GCC.TabIndex = 6
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGKM_VN, Me.colVN_NAZIV})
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
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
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
        Me.colGKM_VN.VisibleIndex = 0
        Me.colGKM_VN.Width = 101
        '
        'colVN_NAZIV
        '
        Me.colVN_NAZIV.Caption = "VN_NAZIV"
        Me.colVN_NAZIV.FieldName = "VN_NAZIV"
        Me.colVN_NAZIV.Name = "colVN_NAZIV"
        Me.colVN_NAZIV.OptionsColumn.AllowEdit = False
        Me.colVN_NAZIV.OptionsColumn.AllowFocus = False
        Me.colVN_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVN_NAZIV.Visible = True
        Me.colVN_NAZIV.VisibleIndex = 1
        Me.colVN_NAZIV.Width = 312
        '
        'GCCNalozi
        '
        Me.GCCNalozi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCCNalozi.Location = New System.Drawing.Point(267, 12)
        Me.GCCNalozi.MainView = Me.gViewNalozi
        Me.GCCNalozi.Name = "GCCNalozi"
        Me.GCCNalozi.Size = New System.Drawing.Size(312, 366)
        Me.GCCNalozi.TabIndex = 7
        Me.GCCNalozi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gViewNalozi})
        '
        'gViewNalozi
        '
        Me.gViewNalozi.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVN2, Me.colNALOG2, Me.colDATNALOG2})
        Me.gViewNalozi.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gViewNalozi.GridControl = Me.GCCNalozi
        Me.gViewNalozi.Name = "gViewNalozi"
        Me.gViewNalozi.OptionsCustomization.AllowGroup = False
        Me.gViewNalozi.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gViewNalozi.OptionsLayout.StoreAllOptions = True
        Me.gViewNalozi.OptionsLayout.StoreAppearance = True
        Me.gViewNalozi.OptionsMenu.EnableColumnMenu = False
        Me.gViewNalozi.OptionsMenu.EnableFooterMenu = False
        Me.gViewNalozi.OptionsMenu.EnableGroupPanelMenu = False
        Me.gViewNalozi.OptionsNavigation.UseTabKey = False
        Me.gViewNalozi.OptionsSelection.MultiSelect = True
        Me.gViewNalozi.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gViewNalozi.OptionsView.ShowAutoFilterRow = True
        Me.gViewNalozi.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gViewNalozi.OptionsView.ShowGroupPanel = False
        Me.gViewNalozi.OptionsView.ShowIndicator = False
        '
        'colVN2
        '
        Me.colVN2.Caption = "GKM_VN"
        Me.colVN2.FieldName = "VN"
        Me.colVN2.Name = "colVN2"
        Me.colVN2.OptionsColumn.AllowEdit = False
        Me.colVN2.OptionsColumn.AllowFocus = False
        Me.colVN2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVN2.Visible = True
        Me.colVN2.VisibleIndex = 1
        Me.colVN2.Width = 56
        '
        'colNALOG2
        '
        Me.colNALOG2.Caption = "GKM_NALOG"
        Me.colNALOG2.FieldName = "NALOG"
        Me.colNALOG2.Name = "colNALOG2"
        Me.colNALOG2.OptionsColumn.AllowEdit = False
        Me.colNALOG2.OptionsColumn.AllowFocus = False
        Me.colNALOG2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colNALOG2.Visible = True
        Me.colNALOG2.VisibleIndex = 2
        Me.colNALOG2.Width = 96
        '
        'colDATNALOG2
        '
        Me.colDATNALOG2.AppearanceCell.Options.UseTextOptions = True
        Me.colDATNALOG2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATNALOG2.AppearanceHeader.Options.UseTextOptions = True
        Me.colDATNALOG2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATNALOG2.Caption = "GKM_DATNALOG"
        Me.colDATNALOG2.FieldName = "DATNALOG"
        Me.colDATNALOG2.Name = "colDATNALOG2"
        Me.colDATNALOG2.OptionsColumn.AllowEdit = False
        Me.colDATNALOG2.OptionsColumn.AllowFocus = False
        Me.colDATNALOG2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDATNALOG2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        Me.colDATNALOG2.Visible = True
        Me.colDATNALOG2.VisibleIndex = 3
        Me.colDATNALOG2.Width = 156
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(617, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 8
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(585, 346)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "IzlaZ"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(585, 306)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 9
        Me.btnPrintaj.Text = "PrintaJ"
        '
        'RMUpitnaNaloziForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(693, 390)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.GCCNalozi)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.cboGodine)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("RMUpitnaNaloziForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(690, 410)
        Me.Name = "RMUpitnaNaloziForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMUpitnaNaloziForm"
        CType(Me.cboGodine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCCNalozi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gViewNalozi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboGodine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGKM_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVN_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCCNalozi As DevExpress.XtraGrid.GridControl
    Friend WithEvents gViewNalozi As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colVN2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNALOG2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATNALOG2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
End Class
