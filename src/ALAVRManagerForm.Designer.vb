<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ALAVRManagerForm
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
        Me.components = New System.ComponentModel.Container()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGKM_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_KONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DUGUJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRAZGRANICENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOSTALO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_GALRANIA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_PROTUKONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.GCNalog = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumNaloga = New DevExpress.XtraEditors.DateEdit()
        Me.lblBrojNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojNaloga = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatumNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.rgAVRPVR = New DevExpress.XtraEditors.RadioGroup()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCNalog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCNalog.SuspendLayout()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgAVRPVR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Location = New System.Drawing.Point(11, 38)
        Me.GControl.MainView = Me.GView
        Me.GControl.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(862, 399)
        Me.GControl.TabIndex = 9
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGKM_ID, Me.colGKM_KONTO, Me.colGKM_PARTNER, Me.colGKM_DOK, Me.colGKM_DATDOK, Me.colGKM_DUGUJE, Me.colRAZGRANICENO, Me.colOSTALO, Me.colGKM_GALRANIA2, Me.colGKM_OPIS, Me.colGKM_PROTUKONTO, Me.colGKM_OBRJED})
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
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colGKM_ID
        '
        Me.colGKM_ID.Caption = "ID"
        Me.colGKM_ID.FieldName = "GKM_ID"
        Me.colGKM_ID.Name = "colGKM_ID"
        Me.colGKM_ID.OptionsColumn.AllowEdit = False
        Me.colGKM_ID.OptionsColumn.AllowFocus = False
        Me.colGKM_ID.Width = 40
        '
        'colGKM_KONTO
        '
        Me.colGKM_KONTO.Caption = "konto"
        Me.colGKM_KONTO.FieldName = "GKM_KONTO"
        Me.colGKM_KONTO.Name = "colGKM_KONTO"
        Me.colGKM_KONTO.OptionsColumn.AllowEdit = False
        Me.colGKM_KONTO.OptionsColumn.AllowFocus = False
        Me.colGKM_KONTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGKM_KONTO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colGKM_KONTO.Visible = True
        Me.colGKM_KONTO.VisibleIndex = 0
        Me.colGKM_KONTO.Width = 68
        '
        'colGKM_PARTNER
        '
        Me.colGKM_PARTNER.Caption = "partner"
        Me.colGKM_PARTNER.FieldName = "GKM_PARTNER"
        Me.colGKM_PARTNER.Name = "colGKM_PARTNER"
        Me.colGKM_PARTNER.OptionsColumn.AllowEdit = False
        Me.colGKM_PARTNER.OptionsColumn.AllowFocus = False
        Me.colGKM_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGKM_PARTNER.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colGKM_PARTNER.Visible = True
        Me.colGKM_PARTNER.VisibleIndex = 1
        Me.colGKM_PARTNER.Width = 68
        '
        'colGKM_DOK
        '
        Me.colGKM_DOK.Caption = "dokument"
        Me.colGKM_DOK.FieldName = "GKM_DOK"
        Me.colGKM_DOK.Name = "colGKM_DOK"
        Me.colGKM_DOK.OptionsColumn.AllowEdit = False
        Me.colGKM_DOK.OptionsColumn.AllowFocus = False
        Me.colGKM_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_DOK.Visible = True
        Me.colGKM_DOK.VisibleIndex = 2
        Me.colGKM_DOK.Width = 68
        '
        'colGKM_DATDOK
        '
        Me.colGKM_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_DATDOK.Caption = "datum"
        Me.colGKM_DATDOK.DisplayFormat.FormatString = "d"
        Me.colGKM_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colGKM_DATDOK.FieldName = "GKM_DATDOK"
        Me.colGKM_DATDOK.Name = "colGKM_DATDOK"
        Me.colGKM_DATDOK.OptionsColumn.AllowEdit = False
        Me.colGKM_DATDOK.OptionsColumn.AllowFocus = False
        Me.colGKM_DATDOK.OptionsColumn.FixedWidth = True
        Me.colGKM_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_DATDOK.Visible = True
        Me.colGKM_DATDOK.VisibleIndex = 3
        Me.colGKM_DATDOK.Width = 80
        '
        'colGKM_DUGUJE
        '
        Me.colGKM_DUGUJE.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_DUGUJE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_DUGUJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_DUGUJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_DUGUJE.Caption = "duguje"
        Me.colGKM_DUGUJE.DisplayFormat.FormatString = "n2"
        Me.colGKM_DUGUJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGKM_DUGUJE.FieldName = "GKM_DUGUJE"
        Me.colGKM_DUGUJE.Name = "colGKM_DUGUJE"
        Me.colGKM_DUGUJE.OptionsColumn.AllowEdit = False
        Me.colGKM_DUGUJE.OptionsColumn.AllowFocus = False
        Me.colGKM_DUGUJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_DUGUJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GKM_DUGUJE", "{0:n2}")})
        Me.colGKM_DUGUJE.Visible = True
        Me.colGKM_DUGUJE.VisibleIndex = 4
        Me.colGKM_DUGUJE.Width = 68
        '
        'colRAZGRANICENO
        '
        Me.colRAZGRANICENO.AppearanceCell.Options.UseTextOptions = True
        Me.colRAZGRANICENO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRAZGRANICENO.AppearanceHeader.Options.UseTextOptions = True
        Me.colRAZGRANICENO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRAZGRANICENO.Caption = "razgraniceno"
        Me.colRAZGRANICENO.DisplayFormat.FormatString = "n2"
        Me.colRAZGRANICENO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRAZGRANICENO.FieldName = "RAZGRANICENO"
        Me.colRAZGRANICENO.Name = "colRAZGRANICENO"
        Me.colRAZGRANICENO.OptionsColumn.AllowEdit = False
        Me.colRAZGRANICENO.OptionsColumn.AllowFocus = False
        Me.colRAZGRANICENO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRAZGRANICENO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RAZGRANICENO", "{0:n2}")})
        Me.colRAZGRANICENO.Visible = True
        Me.colRAZGRANICENO.VisibleIndex = 5
        Me.colRAZGRANICENO.Width = 68
        '
        'colOSTALO
        '
        Me.colOSTALO.AppearanceCell.Options.UseTextOptions = True
        Me.colOSTALO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOSTALO.AppearanceHeader.Options.UseTextOptions = True
        Me.colOSTALO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOSTALO.Caption = "ostalo"
        Me.colOSTALO.DisplayFormat.FormatString = "n2"
        Me.colOSTALO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOSTALO.FieldName = "OSTALO"
        Me.colOSTALO.Name = "colOSTALO"
        Me.colOSTALO.OptionsColumn.AllowEdit = False
        Me.colOSTALO.OptionsColumn.AllowFocus = False
        Me.colOSTALO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOSTALO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OSTALO", "{0:n2}")})
        Me.colOSTALO.Visible = True
        Me.colOSTALO.VisibleIndex = 6
        Me.colOSTALO.Width = 68
        '
        'colGKM_GALRANIA2
        '
        Me.colGKM_GALRANIA2.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_GALRANIA2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_GALRANIA2.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_GALRANIA2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_GALRANIA2.Caption = "rate"
        Me.colGKM_GALRANIA2.DisplayFormat.FormatString = "n0"
        Me.colGKM_GALRANIA2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGKM_GALRANIA2.FieldName = "GKM_GALRANIA2"
        Me.colGKM_GALRANIA2.Name = "colGKM_GALRANIA2"
        Me.colGKM_GALRANIA2.OptionsColumn.AllowEdit = False
        Me.colGKM_GALRANIA2.OptionsColumn.AllowFocus = False
        Me.colGKM_GALRANIA2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_GALRANIA2.Visible = True
        Me.colGKM_GALRANIA2.VisibleIndex = 7
        Me.colGKM_GALRANIA2.Width = 68
        '
        'colGKM_OPIS
        '
        Me.colGKM_OPIS.Caption = "opis"
        Me.colGKM_OPIS.FieldName = "GKM_OPIS"
        Me.colGKM_OPIS.Name = "colGKM_OPIS"
        Me.colGKM_OPIS.OptionsColumn.AllowEdit = False
        Me.colGKM_OPIS.OptionsColumn.AllowFocus = False
        Me.colGKM_OPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGKM_OPIS.Visible = True
        Me.colGKM_OPIS.VisibleIndex = 8
        Me.colGKM_OPIS.Width = 154
        '
        'colGKM_PROTUKONTO
        '
        Me.colGKM_PROTUKONTO.Caption = "protukonto"
        Me.colGKM_PROTUKONTO.FieldName = "GKM_PROTUKONTO"
        Me.colGKM_PROTUKONTO.Name = "colGKM_PROTUKONTO"
        Me.colGKM_PROTUKONTO.OptionsColumn.AllowEdit = False
        Me.colGKM_PROTUKONTO.OptionsColumn.AllowFocus = False
        Me.colGKM_PROTUKONTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_PROTUKONTO.Visible = True
        Me.colGKM_PROTUKONTO.VisibleIndex = 9
        Me.colGKM_PROTUKONTO.Width = 72
        '
        'colGKM_OBRJED
        '
        Me.colGKM_OBRJED.Caption = "obrjed"
        Me.colGKM_OBRJED.FieldName = "GKM_OBRJED"
        Me.colGKM_OBRJED.Name = "colGKM_OBRJED"
        Me.colGKM_OBRJED.OptionsColumn.AllowEdit = False
        Me.colGKM_OBRJED.OptionsColumn.AllowFocus = False
        Me.colGKM_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_OBRJED.Visible = True
        Me.colGKM_OBRJED.VisibleIndex = 10
        Me.colGKM_OBRJED.Width = 80
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Appearance.Options.UseTextOptions = True
        Me.btnKnjizi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKnjizi.Location = New System.Drawing.Point(777, 560)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(96, 32)
        Me.btnKnjizi.TabIndex = 46
        Me.btnKnjizi.Text = "knjizi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 560)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 45
        Me.btnIzlaz.Text = "iZlaz"
        '
        'GCNalog
        '
        Me.GCNalog.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCNalog.Controls.Add(Me.LookUpVN)
        Me.GCNalog.Controls.Add(Me.lblVN)
        Me.GCNalog.Controls.Add(Me.deDatumNaloga)
        Me.GCNalog.Controls.Add(Me.lblBrojNaloga)
        Me.GCNalog.Controls.Add(Me.txtBrojNaloga)
        Me.GCNalog.Controls.Add(Me.lblDatumNaloga)
        Me.GCNalog.Location = New System.Drawing.Point(12, 443)
        Me.GCNalog.Name = "GCNalog"
        Me.GCNalog.Size = New System.Drawing.Size(860, 111)
        Me.GCNalog.TabIndex = 47
        Me.GCNalog.Text = "GCNalog"
        '
        'LookUpVN
        '
        Me.LookUpVN.EnterMoveNextControl = True
        Me.LookUpVN.Location = New System.Drawing.Point(303, 28)
        Me.LookUpVN.Name = "LookUpVN"
        Me.LookUpVN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpVN.Properties.Appearance.Options.UseFont = True
        Me.LookUpVN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpVN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpVN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.LookUpVN.Properties.DropDownRows = 10
        Me.LookUpVN.Properties.ImmediatePopup = True
        Me.LookUpVN.Properties.NullText = ""
        Me.LookUpVN.Properties.ShowFooter = False
        Me.LookUpVN.Properties.ShowHeader = False
        Me.LookUpVN.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpVN.Size = New System.Drawing.Size(319, 20)
        Me.LookUpVN.TabIndex = 2
        '
        'lblVN
        '
        Me.lblVN.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVN.Appearance.Options.UseFont = True
        Me.lblVN.Location = New System.Drawing.Point(166, 31)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(27, 14)
        Me.lblVN.TabIndex = 6
        Me.lblVN.Text = "lblVN"
        '
        'deDatumNaloga
        '
        Me.deDatumNaloga.EditValue = Nothing
        Me.deDatumNaloga.EnterMoveNextControl = True
        Me.deDatumNaloga.Location = New System.Drawing.Point(303, 80)
        Me.deDatumNaloga.Name = "deDatumNaloga"
        Me.deDatumNaloga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDatumNaloga.Properties.Appearance.Options.UseFont = True
        Me.deDatumNaloga.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumNaloga.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumNaloga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNaloga.Properties.Mask.EditMask = ""
        Me.deDatumNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumNaloga.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumNaloga.Properties.NullDate = New Date(1939, 7, 7, 16, 39, 2, 0)
        Me.deDatumNaloga.Size = New System.Drawing.Size(148, 20)
        Me.deDatumNaloga.TabIndex = 4
        '
        'lblBrojNaloga
        '
        Me.lblBrojNaloga.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBrojNaloga.Appearance.Options.UseFont = True
        Me.lblBrojNaloga.Location = New System.Drawing.Point(166, 57)
        Me.lblBrojNaloga.Name = "lblBrojNaloga"
        Me.lblBrojNaloga.Size = New System.Drawing.Size(68, 14)
        Me.lblBrojNaloga.TabIndex = 8
        Me.lblBrojNaloga.Text = "lblBrojNaloga"
        '
        'txtBrojNaloga
        '
        Me.txtBrojNaloga.EditValue = ""
        Me.txtBrojNaloga.EnterMoveNextControl = True
        Me.txtBrojNaloga.Location = New System.Drawing.Point(303, 54)
        Me.txtBrojNaloga.Name = "txtBrojNaloga"
        Me.txtBrojNaloga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBrojNaloga.Properties.Appearance.Options.UseFont = True
        Me.txtBrojNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojNaloga.Properties.Mask.EditMask = "d6"
        Me.txtBrojNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBrojNaloga.Properties.MaxLength = 6
        Me.txtBrojNaloga.Size = New System.Drawing.Size(148, 20)
        Me.txtBrojNaloga.TabIndex = 3
        '
        'lblDatumNaloga
        '
        Me.lblDatumNaloga.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumNaloga.Appearance.Options.UseFont = True
        Me.lblDatumNaloga.Appearance.Options.UseTextOptions = True
        Me.lblDatumNaloga.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDatumNaloga.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblDatumNaloga.Location = New System.Drawing.Point(166, 80)
        Me.lblDatumNaloga.Name = "lblDatumNaloga"
        Me.lblDatumNaloga.Size = New System.Drawing.Size(99, 20)
        Me.lblDatumNaloga.TabIndex = 10
        Me.lblDatumNaloga.Text = "lblDatumNaloga"
        '
        'rgAVRPVR
        '
        Me.rgAVRPVR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgAVRPVR.EditValue = CType(1US, Short)
        Me.rgAVRPVR.EnterMoveNextControl = True
        Me.rgAVRPVR.Location = New System.Drawing.Point(11, 4)
        Me.rgAVRPVR.Name = "rgAVRPVR"
        Me.rgAVRPVR.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgAVRPVR.Properties.Appearance.Options.UseBackColor = True
        Me.rgAVRPVR.Properties.Columns = 2
        Me.rgAVRPVR.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1US, Short), "AVR"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2US, Short), "PVR")})
        Me.rgAVRPVR.Size = New System.Drawing.Size(200, 29)
        Me.rgAVRPVR.TabIndex = 48
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrint.Location = New System.Drawing.Point(675, 560)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 49
        Me.btnPrint.Text = "print"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'ALAVRManagerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(884, 601)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.rgAVRPVR)
        Me.Controls.Add(Me.GCNalog)
        Me.Controls.Add(Me.btnKnjizi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GControl)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ALAVRManagerForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AVR"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCNalog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCNalog.ResumeLayout(False)
        Me.GCNalog.PerformLayout()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgAVRPVR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGKM_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_KONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DUGUJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRAZGRANICENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOSTALO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_GALRANIA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colGKM_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_OPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_PROTUKONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCNalog As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumNaloga As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblBrojNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBrojNaloga As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatumNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colGKM_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rgAVRPVR As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
End Class
