<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ALServisStornoAvansneFakture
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ALServisStornoAvansneFakture))
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnKreiraj
        '
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Appearance.Options.UseTextOptions = True
        Me.btnKreiraj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKreiraj.Location = New System.Drawing.Point(715, 453)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(96, 32)
        Me.btnKreiraj.TabIndex = 48
        Me.btnKreiraj.Text = "kreiraj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 453)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 47
        Me.btnIzlaz.Text = "iZlaz"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(799, 435)
        Me.GControl.TabIndex = 49
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PARTNER, Me.colP_NAZIV, Me.colRMZ_OBRJED, Me.colRMZ_VN, Me.colRMZ_NALOG, Me.colRMZ_DATNALOG, Me.colIZNOS})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "id"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.FixedWidth = True
        Me.colRMZ_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_ID.Width = 114
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.Caption = "dok"
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_DOK.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_DOK", "{0}")})
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 1
        Me.colRMZ_DOK.Width = 76
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.Caption = "datdok"
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 2
        Me.colRMZ_DATDOK.Width = 98
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.Caption = "partner"
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PARTNER.Visible = True
        Me.colRMZ_PARTNER.VisibleIndex = 3
        Me.colRMZ_PARTNER.Width = 66
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.Caption = "par naziv"
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 4
        Me.colP_NAZIV.Width = 116
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.Caption = "obrjed"
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 5
        Me.colRMZ_OBRJED.Width = 68
        '
        'colRMZ_VN
        '
        Me.colRMZ_VN.Caption = "vn"
        Me.colRMZ_VN.FieldName = "RMZ_VN"
        Me.colRMZ_VN.Name = "colRMZ_VN"
        Me.colRMZ_VN.OptionsColumn.AllowEdit = False
        Me.colRMZ_VN.OptionsColumn.AllowFocus = False
        Me.colRMZ_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_VN.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_VN.Visible = True
        Me.colRMZ_VN.VisibleIndex = 6
        Me.colRMZ_VN.Width = 54
        '
        'colRMZ_NALOG
        '
        Me.colRMZ_NALOG.Caption = "nalog"
        Me.colRMZ_NALOG.FieldName = "RMZ_NALOG"
        Me.colRMZ_NALOG.Name = "colRMZ_NALOG"
        Me.colRMZ_NALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_NALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_NALOG.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_NALOG.Visible = True
        Me.colRMZ_NALOG.VisibleIndex = 7
        Me.colRMZ_NALOG.Width = 66
        '
        'colRMZ_DATNALOG
        '
        Me.colRMZ_DATNALOG.Caption = "datnalog"
        Me.colRMZ_DATNALOG.FieldName = "RMZ_DATNALOG"
        Me.colRMZ_DATNALOG.Name = "colRMZ_DATNALOG"
        Me.colRMZ_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_DATNALOG.Visible = True
        Me.colRMZ_DATNALOG.VisibleIndex = 8
        Me.colRMZ_DATNALOG.Width = 74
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
        Me.colIZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colIZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IZNOS", "{0:n2}")})
        Me.colIZNOS.Visible = True
        Me.colIZNOS.VisibleIndex = 9
        Me.colIZNOS.Width = 104
        '
        'deDatum
        '
        Me.deDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(613, 459)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDatum.Properties.Appearance.Options.UseFont = True
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 39, 2, 0)
        Me.deDatum.Size = New System.Drawing.Size(84, 20)
        Me.deDatum.TabIndex = 53
        '
        'lblDatum
        '
        Me.lblDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDatum.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatum.Appearance.Options.UseFont = True
        Me.lblDatum.Appearance.Options.UseTextOptions = True
        Me.lblDatum.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDatum.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDatum.Location = New System.Drawing.Point(505, 459)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(92, 20)
        Me.lblDatum.TabIndex = 54
        Me.lblDatum.Text = "lblDatum"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(114, 453)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 3
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 55
        '
        'ALServisStornoAvansneFakture
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(822, 497)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.deDatum)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnKreiraj)
        Me.Controls.Add(Me.btnIzlaz)
        Me.IconOptions.Icon = CType(resources.GetObject("ALServisStornoAvansneFakture.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ALServisStornoAvansneFakture"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ALServisStornoAvansneFakture"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colRMZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
End Class
