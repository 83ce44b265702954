<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class GKKompenzacijeWizard
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    '''  Clean up any resources being used.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKUPAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOBAVLJAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.COLFFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSALDO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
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
        Me.GControl.Size = New System.Drawing.Size(953, 544)
        Me.GControl.TabIndex = 17
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPARTNER, Me.colNAZIV, Me.colDOK, Me.colDATDOK, Me.colIZNOS, Me.colKUPAC, Me.colDOBAVLJAC, Me.colID, Me.COLFFLAG, Me.colSALDO})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.GroupCount = 1
        Me.GView.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "KUPAC", Me.colKUPAC, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "DOBAVLJAC", Me.colDOBAVLJAC, "{0:n2}")})
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.AutoExpandAllGroups = True
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GView.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.True
        Me.GView.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.True
        Me.GView.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNAZIV, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPARTNER
        '
        Me.colPARTNER.Caption = "partner"
        Me.colPARTNER.FieldName = "PARTNER"
        Me.colPARTNER.Name = "colPARTNER"
        Me.colPARTNER.OptionsColumn.AllowEdit = False
        Me.colPARTNER.OptionsColumn.AllowFocus = False
        Me.colPARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNER.Visible = True
        Me.colPARTNER.VisibleIndex = 1
        Me.colPARTNER.Width = 122
        '
        'colNAZIV
        '
        Me.colNAZIV.Caption = "naziv"
        Me.colNAZIV.FieldName = "NAZIV"
        Me.colNAZIV.Name = "colNAZIV"
        Me.colNAZIV.OptionsColumn.AllowEdit = False
        Me.colNAZIV.OptionsColumn.AllowFocus = False
        Me.colNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNAZIV.Visible = True
        Me.colNAZIV.VisibleIndex = 2
        Me.colNAZIV.Width = 160
        '
        'colDOK
        '
        Me.colDOK.Caption = "DOK"
        Me.colDOK.FieldName = "DOK"
        Me.colDOK.Name = "colDOK"
        Me.colDOK.OptionsColumn.AllowEdit = False
        Me.colDOK.OptionsColumn.AllowFocus = False
        Me.colDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colDOK.Visible = True
        Me.colDOK.VisibleIndex = 2
        Me.colDOK.Width = 140
        '
        'colDATDOK
        '
        Me.colDATDOK.Caption = "DATDOK"
        Me.colDATDOK.DisplayFormat.FormatString = "d"
        Me.colDATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATDOK.FieldName = "DATDOK"
        Me.colDATDOK.Name = "colDATDOK"
        Me.colDATDOK.OptionsColumn.AllowEdit = False
        Me.colDATDOK.OptionsColumn.AllowFocus = False
        Me.colDATDOK.Visible = True
        Me.colDATDOK.VisibleIndex = 3
        Me.colDATDOK.Width = 99
        '
        'colIZNOS
        '
        Me.colIZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.colIZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZNOS.Caption = "iznos"
        Me.colIZNOS.DisplayFormat.FormatString = "n2"
        Me.colIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZNOS.FieldName = "IZNOS"
        Me.colIZNOS.Name = "colIZNOS"
        Me.colIZNOS.OptionsColumn.AllowEdit = False
        Me.colIZNOS.OptionsColumn.AllowFocus = False
        Me.colIZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colIZNOS.Visible = True
        Me.colIZNOS.VisibleIndex = 4
        Me.colIZNOS.Width = 100
        '
        'colKUPAC
        '
        Me.colKUPAC.AppearanceCell.Options.UseTextOptions = True
        Me.colKUPAC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKUPAC.AppearanceHeader.Options.UseTextOptions = True
        Me.colKUPAC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKUPAC.Caption = "kupac"
        Me.colKUPAC.DisplayFormat.FormatString = "n2"
        Me.colKUPAC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKUPAC.FieldName = "KUPAC"
        Me.colKUPAC.Name = "colKUPAC"
        Me.colKUPAC.OptionsColumn.AllowEdit = False
        Me.colKUPAC.OptionsColumn.AllowFocus = False
        Me.colKUPAC.OptionsColumn.ShowInCustomizationForm = False
        Me.colKUPAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colKUPAC.Visible = True
        Me.colKUPAC.VisibleIndex = 5
        Me.colKUPAC.Width = 100
        '
        'colDOBAVLJAC
        '
        Me.colDOBAVLJAC.AppearanceCell.Options.UseTextOptions = True
        Me.colDOBAVLJAC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDOBAVLJAC.AppearanceHeader.Options.UseTextOptions = True
        Me.colDOBAVLJAC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDOBAVLJAC.Caption = "dobavljac"
        Me.colDOBAVLJAC.DisplayFormat.FormatString = "n2"
        Me.colDOBAVLJAC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDOBAVLJAC.FieldName = "DOBAVLJAC"
        Me.colDOBAVLJAC.Name = "colDOBAVLJAC"
        Me.colDOBAVLJAC.OptionsColumn.AllowEdit = False
        Me.colDOBAVLJAC.OptionsColumn.AllowFocus = False
        Me.colDOBAVLJAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colDOBAVLJAC.Visible = True
        Me.colDOBAVLJAC.VisibleIndex = 6
        Me.colDOBAVLJAC.Width = 100
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.Width = 28
        '
        'COLFFLAG
        '
        Me.COLFFLAG.Caption = "FFlag"
        Me.COLFFLAG.FieldName = "FFLAG"
        Me.COLFFLAG.Name = "COLFFLAG"
        Me.COLFFLAG.OptionsColumn.AllowEdit = False
        Me.COLFFLAG.OptionsColumn.AllowFocus = False
        Me.COLFFLAG.Width = 56
        '
        'colSALDO
        '
        Me.colSALDO.Caption = "Saldo"
        Me.colSALDO.DisplayFormat.FormatString = "n2"
        Me.colSALDO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSALDO.FieldName = "SALDO"
        Me.colSALDO.Name = "colSALDO"
        Me.colSALDO.OptionsColumn.AllowEdit = False
        Me.colSALDO.OptionsColumn.AllowFocus = False
        Me.colSALDO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSALDO.Width = 101
        '
        'btnKreiraj
        '
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Location = New System.Drawing.Point(869, 562)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(96, 32)
        Me.btnKreiraj.TabIndex = 19
        Me.btnKreiraj.Text = "btnKreiraj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 562)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 18
        Me.btnIzlaz.Text = "izlaz"
        '
        'GKKompenzacijeWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(977, 604)
        Me.Controls.Add(Me.btnKreiraj)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GControl)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKKompenzacijeWizard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKKompenzacijeWizard"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKUPAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDOBAVLJAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents COLFFLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSALDO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZNOS As DevExpress.XtraGrid.Columns.GridColumn
End Class
