<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdminManagerForm2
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
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSORT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKLADISTE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOTACID_BF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_KASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnKreirajNalog = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.cboUserGodine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblGodina = New DevExpress.XtraEditors.LabelControl()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUserGodine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 12)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(1206, 496)
        Me.GCC.TabIndex = 6
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colDOK, Me.colDATDOK, Me.colSORT, Me.colRMZ_VN, Me.colRMZ_NALOG, Me.colSKLADISTE1, Me.colOTACID_BF, Me.colRMZ_VD, Me.colRMZ_DATNALOG, Me.colRMZ_POS_KASA, Me.colRMZ_SKLADISTE2, Me.colRMZ_PARTNER})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_TIP", Nothing, "", 0), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_GRADID", Nothing, "", 0)})
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.FocusLeaveOnTab = True
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.UseNewCustomFilterDialog = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDATDOK, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSORT, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_VN, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_NALOG, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "RMZ_ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        Me.colID.Width = 76
        '
        'colDOK
        '
        Me.colDOK.FieldName = "RMZ_DOK"
        Me.colDOK.Name = "colDOK"
        Me.colDOK.OptionsColumn.AllowEdit = False
        Me.colDOK.OptionsColumn.AllowFocus = False
        Me.colDOK.Visible = True
        Me.colDOK.VisibleIndex = 1
        Me.colDOK.Width = 86
        '
        'colDATDOK
        '
        Me.colDATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colDATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colDATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATDOK.FieldName = "RMZ_DATDOK"
        Me.colDATDOK.Name = "colDATDOK"
        Me.colDATDOK.OptionsColumn.AllowEdit = False
        Me.colDATDOK.OptionsColumn.AllowFocus = False
        Me.colDATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colDATDOK.Visible = True
        Me.colDATDOK.VisibleIndex = 2
        Me.colDATDOK.Width = 155
        '
        'colSORT
        '
        Me.colSORT.FieldName = "SORT"
        Me.colSORT.Name = "colSORT"
        Me.colSORT.OptionsColumn.AllowEdit = False
        Me.colSORT.OptionsColumn.AllowFocus = False
        Me.colSORT.Visible = True
        Me.colSORT.VisibleIndex = 3
        '
        'colRMZ_VN
        '
        Me.colRMZ_VN.FieldName = "RMZ_VN"
        Me.colRMZ_VN.Name = "colRMZ_VN"
        Me.colRMZ_VN.OptionsColumn.AllowEdit = False
        Me.colRMZ_VN.OptionsColumn.AllowFocus = False
        Me.colRMZ_VN.Visible = True
        Me.colRMZ_VN.VisibleIndex = 4
        Me.colRMZ_VN.Width = 115
        '
        'colRMZ_NALOG
        '
        Me.colRMZ_NALOG.FieldName = "RMZ_NALOG"
        Me.colRMZ_NALOG.Name = "colRMZ_NALOG"
        Me.colRMZ_NALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_NALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_NALOG.Visible = True
        Me.colRMZ_NALOG.VisibleIndex = 5
        Me.colRMZ_NALOG.Width = 115
        '
        'colSKLADISTE1
        '
        Me.colSKLADISTE1.AppearanceCell.Options.UseTextOptions = True
        Me.colSKLADISTE1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSKLADISTE1.FieldName = "RMZ_SKLADISTE"
        Me.colSKLADISTE1.Name = "colSKLADISTE1"
        Me.colSKLADISTE1.OptionsColumn.AllowEdit = False
        Me.colSKLADISTE1.OptionsColumn.AllowFocus = False
        Me.colSKLADISTE1.OptionsColumn.FixedWidth = True
        Me.colSKLADISTE1.Visible = True
        Me.colSKLADISTE1.VisibleIndex = 6
        Me.colSKLADISTE1.Width = 125
        '
        'colOTACID_BF
        '
        Me.colOTACID_BF.FieldName = "RMZ_OTAC_ID"
        Me.colOTACID_BF.Name = "colOTACID_BF"
        Me.colOTACID_BF.OptionsColumn.AllowEdit = False
        Me.colOTACID_BF.OptionsColumn.AllowFocus = False
        Me.colOTACID_BF.OptionsColumn.FixedWidth = True
        Me.colOTACID_BF.Visible = True
        Me.colOTACID_BF.VisibleIndex = 7
        Me.colOTACID_BF.Width = 100
        '
        'colRMZ_VD
        '
        Me.colRMZ_VD.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_VD.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.OptionsColumn.FixedWidth = True
        Me.colRMZ_VD.Visible = True
        Me.colRMZ_VD.VisibleIndex = 8
        '
        'colRMZ_DATNALOG
        '
        Me.colRMZ_DATNALOG.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATNALOG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATNALOG.FieldName = "RMZ_DATNALOG"
        Me.colRMZ_DATNALOG.Name = "colRMZ_DATNALOG"
        Me.colRMZ_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATNALOG.Visible = True
        Me.colRMZ_DATNALOG.VisibleIndex = 9
        Me.colRMZ_DATNALOG.Width = 115
        '
        'colRMZ_POS_KASA
        '
        Me.colRMZ_POS_KASA.FieldName = "RMZ_POS_KASA"
        Me.colRMZ_POS_KASA.Name = "colRMZ_POS_KASA"
        Me.colRMZ_POS_KASA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_KASA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_KASA.Visible = True
        Me.colRMZ_POS_KASA.VisibleIndex = 10
        Me.colRMZ_POS_KASA.Width = 115
        '
        'colRMZ_SKLADISTE2
        '
        Me.colRMZ_SKLADISTE2.FieldName = "RMZ_SKLADISTE2"
        Me.colRMZ_SKLADISTE2.Name = "colRMZ_SKLADISTE2"
        Me.colRMZ_SKLADISTE2.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE2.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE2.Visible = True
        Me.colRMZ_SKLADISTE2.VisibleIndex = 11
        Me.colRMZ_SKLADISTE2.Width = 127
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.Visible = True
        Me.colRMZ_PARTNER.VisibleIndex = 12
        '
        'btnKreirajNalog
        '
        Me.btnKreirajNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreirajNalog.Location = New System.Drawing.Point(1122, 514)
        Me.btnKreirajNalog.Name = "btnKreirajNalog"
        Me.btnKreirajNalog.Size = New System.Drawing.Size(96, 32)
        Me.btnKreirajNalog.TabIndex = 7
        Me.btnKreirajNalog.Text = "Kreiraj Naloge"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 514)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 8
        Me.btnIzlaz.Text = "Izlaz"
        '
        'cboUserGodine
        '
        Me.cboUserGodine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboUserGodine.EnterMoveNextControl = True
        Me.cboUserGodine.Location = New System.Drawing.Point(181, 520)
        Me.cboUserGodine.Name = "cboUserGodine"
        Me.cboUserGodine.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboUserGodine.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboUserGodine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUserGodine.Size = New System.Drawing.Size(100, 20)
        Me.cboUserGodine.TabIndex = 21
        '
        'lblGodina
        '
        Me.lblGodina.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblGodina.Location = New System.Drawing.Point(142, 523)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(33, 13)
        Me.lblGodina.TabIndex = 20
        Me.lblGodina.Text = "Godina"
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(287, 517)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(57, 23)
        Me.btnOsvjezi.TabIndex = 22
        Me.btnOsvjezi.Text = "..."
        '
        'AdminManagerForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1230, 558)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.cboUserGodine)
        Me.Controls.Add(Me.lblGodina)
        Me.Controls.Add(Me.btnKreirajNalog)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCC)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AdminManagerForm2"
        Me.ShowInTaskbar = False
        Me.Text = "AdminManagerForm2"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUserGodine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKLADISTE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOTACID_BF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnKreirajNalog As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colRMZ_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_POS_KASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_SKLADISTE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboUserGodine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblGodina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colSORT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
End Class
