<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UgovoriTempleMedju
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
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUT_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUT_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUT_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUT_DATUM_VRIJEME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(539, 290)
        Me.GControl.TabIndex = 4
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUT_ID, Me.colUT_TIP, Me.colTIPNAZIV, Me.colUT_NAZIV, Me.colUT_DATUM_VRIJEME})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colUT_ID
        '
        Me.colUT_ID.Caption = "ID"
        Me.colUT_ID.FieldName = "UT_ID"
        Me.colUT_ID.Name = "colUT_ID"
        Me.colUT_ID.OptionsColumn.AllowEdit = False
        Me.colUT_ID.OptionsColumn.AllowFocus = False
        Me.colUT_ID.Width = 42
        '
        'colUT_TIP
        '
        Me.colUT_TIP.Caption = "vd"
        Me.colUT_TIP.FieldName = "UT_TIP"
        Me.colUT_TIP.Name = "colUT_TIP"
        Me.colUT_TIP.OptionsColumn.AllowEdit = False
        Me.colUT_TIP.OptionsColumn.AllowFocus = False
        Me.colUT_TIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUT_TIP.Width = 280
        '
        'colTIPNAZIV
        '
        Me.colTIPNAZIV.Caption = "tipnaziv"
        Me.colTIPNAZIV.FieldName = "TIPNAZIV"
        Me.colTIPNAZIV.Name = "colTIPNAZIV"
        Me.colTIPNAZIV.OptionsColumn.AllowEdit = False
        Me.colTIPNAZIV.OptionsColumn.AllowFocus = False
        Me.colTIPNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colTIPNAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colTIPNAZIV.Visible = True
        Me.colTIPNAZIV.VisibleIndex = 0
        Me.colTIPNAZIV.Width = 199
        '
        'colUT_NAZIV
        '
        Me.colUT_NAZIV.Caption = "naziv"
        Me.colUT_NAZIV.FieldName = "UT_NAZIV"
        Me.colUT_NAZIV.Name = "colUT_NAZIV"
        Me.colUT_NAZIV.OptionsColumn.AllowEdit = False
        Me.colUT_NAZIV.OptionsColumn.AllowFocus = False
        Me.colUT_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUT_NAZIV.Visible = True
        Me.colUT_NAZIV.VisibleIndex = 1
        Me.colUT_NAZIV.Width = 327
        '
        'colUT_DATUM_VRIJEME
        '
        Me.colUT_DATUM_VRIJEME.AppearanceCell.Options.UseTextOptions = True
        Me.colUT_DATUM_VRIJEME.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUT_DATUM_VRIJEME.AppearanceHeader.Options.UseTextOptions = True
        Me.colUT_DATUM_VRIJEME.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUT_DATUM_VRIJEME.Caption = "datum"
        Me.colUT_DATUM_VRIJEME.DisplayFormat.FormatString = "d"
        Me.colUT_DATUM_VRIJEME.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colUT_DATUM_VRIJEME.FieldName = "UT_DATUM_VRIJEME"
        Me.colUT_DATUM_VRIJEME.Name = "colUT_DATUM_VRIJEME"
        Me.colUT_DATUM_VRIJEME.OptionsColumn.AllowEdit = False
        Me.colUT_DATUM_VRIJEME.OptionsColumn.AllowFocus = False
        Me.colUT_DATUM_VRIJEME.OptionsColumn.FixedWidth = True
        Me.colUT_DATUM_VRIJEME.Visible = True
        Me.colUT_DATUM_VRIJEME.VisibleIndex = 2
        Me.colUT_DATUM_VRIJEME.Width = 120
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSnimi.Location = New System.Drawing.Point(455, 308)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 14
        Me.btnSnimi.Text = ">>>"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Appearance.Options.UseTextOptions = True
        Me.btnOtkazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 308)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 15
        Me.btnOtkazi.Text = "OtkaZilovic"
        '
        'UgovoriTempleMedju
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(563, 352)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.GControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UgovoriTempleMedju"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Template"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUT_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUT_TIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTIPNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUT_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUT_DATUM_VRIJEME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
End Class
