<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKKamataForm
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
        Me.colVrstaNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSALDO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDANI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDANITOTAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKAMATAPOSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKAMATA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVRSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.deNaDan = New DevExpress.XtraEditors.DateEdit()
        Me.lblNaDan = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.GCPla = New DevExpress.XtraGrid.GridControl()
        Me.GVPla = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.lblPreko = New DevExpress.XtraEditors.LabelControl()
        Me.lblDana = New DevExpress.XtraEditors.LabelControl()
        Me.spinPreko = New DevExpress.XtraEditors.SpinEdit()
        Me.deOdDat = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDat = New DevExpress.XtraEditors.LabelControl()
        Me.chkOdDat = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deNaDan.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deNaDan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinPreko.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOdDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Location = New System.Drawing.Point(11, 57)
        Me.GControl.MainView = Me.GView
        Me.GControl.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(1085, 491)
        Me.GControl.TabIndex = 10
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVrstaNaziv, Me.colDOK, Me.colDATDOK, Me.colDPO, Me.colRAC, Me.colPLA, Me.colSALDO, Me.colDANI, Me.colDANITOTAL, Me.colKAMATAPOSTO, Me.colKAMATA, Me.colID, Me.colOPIS, Me.colVRSTA})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colVrstaNaziv
        '
        Me.colVrstaNaziv.Caption = "vrsta naziv"
        Me.colVrstaNaziv.FieldName = "VRSTANAZIV"
        Me.colVrstaNaziv.Name = "colVrstaNaziv"
        Me.colVrstaNaziv.OptionsColumn.AllowEdit = False
        Me.colVrstaNaziv.OptionsColumn.AllowFocus = False
        Me.colVrstaNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVrstaNaziv.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colVrstaNaziv.Visible = True
        Me.colVrstaNaziv.VisibleIndex = 0
        '
        'colDOK
        '
        Me.colDOK.Caption = "dok"
        Me.colDOK.FieldName = "DOK"
        Me.colDOK.Name = "colDOK"
        Me.colDOK.OptionsColumn.AllowEdit = False
        Me.colDOK.OptionsColumn.AllowFocus = False
        Me.colDOK.OptionsColumn.FixedWidth = True
        Me.colDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colDOK.Visible = True
        Me.colDOK.VisibleIndex = 1
        Me.colDOK.Width = 100
        '
        'colDATDOK
        '
        Me.colDATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colDATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colDATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATDOK.Caption = "datdok"
        Me.colDATDOK.DisplayFormat.FormatString = "d"
        Me.colDATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATDOK.FieldName = "DATDOK"
        Me.colDATDOK.Name = "colDATDOK"
        Me.colDATDOK.OptionsColumn.AllowEdit = False
        Me.colDATDOK.OptionsColumn.AllowFocus = False
        Me.colDATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDATDOK.Visible = True
        Me.colDATDOK.VisibleIndex = 2
        Me.colDATDOK.Width = 92
        '
        'colDPO
        '
        Me.colDPO.AppearanceCell.Options.UseTextOptions = True
        Me.colDPO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDPO.AppearanceHeader.Options.UseTextOptions = True
        Me.colDPO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDPO.Caption = "dpo"
        Me.colDPO.DisplayFormat.FormatString = "d"
        Me.colDPO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDPO.FieldName = "DPO"
        Me.colDPO.Name = "colDPO"
        Me.colDPO.OptionsColumn.AllowEdit = False
        Me.colDPO.OptionsColumn.AllowFocus = False
        Me.colDPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colDPO.Visible = True
        Me.colDPO.VisibleIndex = 3
        Me.colDPO.Width = 83
        '
        'colRAC
        '
        Me.colRAC.AppearanceCell.Options.UseTextOptions = True
        Me.colRAC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRAC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRAC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRAC.Caption = "racun"
        Me.colRAC.DisplayFormat.FormatString = "n2"
        Me.colRAC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRAC.FieldName = "RAC"
        Me.colRAC.Name = "colRAC"
        Me.colRAC.OptionsColumn.AllowEdit = False
        Me.colRAC.OptionsColumn.AllowFocus = False
        Me.colRAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRAC.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RAC", "{0:n2}")})
        Me.colRAC.Visible = True
        Me.colRAC.VisibleIndex = 4
        Me.colRAC.Width = 111
        '
        'colPLA
        '
        Me.colPLA.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLA.Caption = "pla"
        Me.colPLA.DisplayFormat.FormatString = "n2"
        Me.colPLA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLA.FieldName = "PLA"
        Me.colPLA.Name = "colPLA"
        Me.colPLA.OptionsColumn.AllowEdit = False
        Me.colPLA.OptionsColumn.AllowFocus = False
        Me.colPLA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPLA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLA", "{0:n2}")})
        Me.colPLA.Visible = True
        Me.colPLA.VisibleIndex = 5
        Me.colPLA.Width = 83
        '
        'colSALDO
        '
        Me.colSALDO.AppearanceCell.Options.UseTextOptions = True
        Me.colSALDO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSALDO.AppearanceHeader.Options.UseTextOptions = True
        Me.colSALDO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSALDO.Caption = "saldo"
        Me.colSALDO.DisplayFormat.FormatString = "n2"
        Me.colSALDO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSALDO.FieldName = "SALDO"
        Me.colSALDO.Name = "colSALDO"
        Me.colSALDO.OptionsColumn.AllowEdit = False
        Me.colSALDO.OptionsColumn.AllowFocus = False
        Me.colSALDO.OptionsColumn.ShowInCustomizationForm = False
        Me.colSALDO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSALDO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SALDO", "{0:n2}")})
        Me.colSALDO.Visible = True
        Me.colSALDO.VisibleIndex = 6
        Me.colSALDO.Width = 83
        '
        'colDANI
        '
        Me.colDANI.AppearanceCell.Options.UseTextOptions = True
        Me.colDANI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDANI.AppearanceHeader.Options.UseTextOptions = True
        Me.colDANI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDANI.Caption = "dani"
        Me.colDANI.DisplayFormat.FormatString = "n2"
        Me.colDANI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDANI.FieldName = "DANI"
        Me.colDANI.Name = "colDANI"
        Me.colDANI.OptionsColumn.AllowEdit = False
        Me.colDANI.OptionsColumn.AllowFocus = False
        Me.colDANI.OptionsColumn.ShowInCustomizationForm = False
        Me.colDANI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colDANI.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DANI", "{0:n2}")})
        Me.colDANI.Visible = True
        Me.colDANI.VisibleIndex = 7
        Me.colDANI.Width = 83
        '
        'colDANITOTAL
        '
        Me.colDANITOTAL.AppearanceCell.Options.UseTextOptions = True
        Me.colDANITOTAL.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDANITOTAL.AppearanceHeader.Options.UseTextOptions = True
        Me.colDANITOTAL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDANITOTAL.Caption = "dani total"
        Me.colDANITOTAL.DisplayFormat.FormatString = "n2"
        Me.colDANITOTAL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDANITOTAL.FieldName = "DANITOTAL"
        Me.colDANITOTAL.Name = "colDANITOTAL"
        Me.colDANITOTAL.OptionsColumn.AllowEdit = False
        Me.colDANITOTAL.OptionsColumn.AllowFocus = False
        Me.colDANITOTAL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDANITOTAL.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colDANITOTAL.Visible = True
        Me.colDANITOTAL.VisibleIndex = 8
        Me.colDANITOTAL.Width = 61
        '
        'colKAMATAPOSTO
        '
        Me.colKAMATAPOSTO.AppearanceCell.Options.UseTextOptions = True
        Me.colKAMATAPOSTO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKAMATAPOSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colKAMATAPOSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKAMATAPOSTO.Caption = "kamata posto"
        Me.colKAMATAPOSTO.DisplayFormat.FormatString = "n2"
        Me.colKAMATAPOSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKAMATAPOSTO.FieldName = "KAMATAPOSTO"
        Me.colKAMATAPOSTO.Name = "colKAMATAPOSTO"
        Me.colKAMATAPOSTO.OptionsColumn.AllowEdit = False
        Me.colKAMATAPOSTO.OptionsColumn.AllowFocus = False
        Me.colKAMATAPOSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKAMATAPOSTO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colKAMATAPOSTO.Visible = True
        Me.colKAMATAPOSTO.VisibleIndex = 9
        Me.colKAMATAPOSTO.Width = 73
        '
        'colKAMATA
        '
        Me.colKAMATA.AppearanceCell.Options.UseTextOptions = True
        Me.colKAMATA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKAMATA.AppearanceHeader.Options.UseTextOptions = True
        Me.colKAMATA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKAMATA.Caption = "kamata"
        Me.colKAMATA.DisplayFormat.FormatString = "n2"
        Me.colKAMATA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKAMATA.FieldName = "KAMATA"
        Me.colKAMATA.Name = "colKAMATA"
        Me.colKAMATA.OptionsColumn.AllowEdit = False
        Me.colKAMATA.OptionsColumn.AllowFocus = False
        Me.colKAMATA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colKAMATA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KAMATA", "{0:n2}")})
        Me.colKAMATA.Visible = True
        Me.colKAMATA.VisibleIndex = 10
        Me.colKAMATA.Width = 79
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 11
        Me.colID.Width = 79
        '
        'colOPIS
        '
        Me.colOPIS.Caption = "opis"
        Me.colOPIS.FieldName = "OPIS"
        Me.colOPIS.Name = "colOPIS"
        Me.colOPIS.OptionsColumn.AllowEdit = False
        Me.colOPIS.OptionsColumn.AllowFocus = False
        Me.colOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOPIS.Visible = True
        Me.colOPIS.VisibleIndex = 12
        Me.colOPIS.Width = 88
        '
        'colVRSTA
        '
        Me.colVRSTA.Caption = "vrsta"
        Me.colVRSTA.FieldName = "VRSTA"
        Me.colVRSTA.Name = "colVRSTA"
        Me.colVRSTA.OptionsColumn.AllowEdit = False
        Me.colVRSTA.OptionsColumn.AllowFocus = False
        Me.colVRSTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVRSTA.Visible = True
        Me.colVRSTA.VisibleIndex = 13
        Me.colVRSTA.Width = 68
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 554)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(999, 554)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 101
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Appearance.Options.UseTextOptions = True
        Me.btnOsvjezi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOsvjezi.Location = New System.Drawing.Point(999, 12)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(96, 32)
        Me.btnOsvjezi.TabIndex = 2
        Me.btnOsvjezi.Text = "osvjezi"
        '
        'deNaDan
        '
        Me.deNaDan.EditValue = Nothing
        Me.deNaDan.EnterMoveNextControl = True
        Me.deNaDan.Location = New System.Drawing.Point(86, 31)
        Me.deNaDan.Name = "deNaDan"
        Me.deNaDan.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deNaDan.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deNaDan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deNaDan.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deNaDan.Properties.Mask.EditMask = ""
        Me.deNaDan.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deNaDan.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deNaDan.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 23, 0)
        Me.deNaDan.Size = New System.Drawing.Size(93, 20)
        Me.deNaDan.TabIndex = 0
        '
        'lblNaDan
        '
        Me.lblNaDan.Location = New System.Drawing.Point(11, 34)
        Me.lblNaDan.Name = "lblNaDan"
        Me.lblNaDan.Size = New System.Drawing.Size(42, 13)
        Me.lblNaDan.TabIndex = 29
        Me.lblNaDan.Text = "lblNaDan"
        '
        'txtPartner
        '
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(263, 18)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPartner.Properties.Appearance.Options.UseFont = True
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 13
        Me.txtPartner.Size = New System.Drawing.Size(90, 20)
        Me.txtPartner.TabIndex = 1
        Me.txtPartner.Tag = "lblPartner"
        '
        'lbnPartner
        '
        Me.lbnPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnPartner.Appearance.Options.UseFont = True
        Me.lbnPartner.Location = New System.Drawing.Point(359, 21)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
        Me.lbnPartner.TabIndex = 33
        Me.lbnPartner.Text = "lbnPartner"
        '
        'lblPartner
        '
        Me.lblPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPartner.Appearance.Options.UseFont = True
        Me.lblPartner.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPartner.Location = New System.Drawing.Point(207, 21)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 31
        Me.lblPartner.Text = "lblPartner"
        '
        'GCPla
        '
        Me.GCPla.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPla.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCPla.Location = New System.Drawing.Point(10, 325)
        Me.GCPla.MainView = Me.GVPla
        Me.GCPla.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCPla.Name = "GCPla"
        Me.GCPla.Size = New System.Drawing.Size(1085, 223)
        Me.GCPla.TabIndex = 34
        Me.GCPla.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPla})
        '
        'GVPla
        '
        Me.GVPla.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11})
        Me.GVPla.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVPla.GridControl = Me.GCPla
        Me.GVPla.Name = "GVPla"
        Me.GVPla.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVPla.OptionsLayout.StoreAllOptions = True
        Me.GVPla.OptionsLayout.StoreAppearance = True
        Me.GVPla.OptionsNavigation.UseTabKey = False
        Me.GVPla.OptionsView.ShowAutoFilterRow = True
        Me.GVPla.OptionsView.ShowFooter = True
        Me.GVPla.OptionsView.ShowGroupPanel = False
        Me.GVPla.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "dok"
        Me.GridColumn1.FieldName = "DOK"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.FixedWidth = True
        Me.GridColumn1.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 100
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "datdok"
        Me.GridColumn2.DisplayFormat.FormatString = "d"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn2.FieldName = "DATDOK"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 113
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "dpo"
        Me.GridColumn3.DisplayFormat.FormatString = "d"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.FieldName = "DPO"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 103
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.Caption = "racun"
        Me.GridColumn4.DisplayFormat.FormatString = "n2"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "RAC"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RAC", "{0:n2}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 137
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn5.Caption = "pla"
        Me.GridColumn5.DisplayFormat.FormatString = "n2"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "PLA"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLA", "{0:n2}")})
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 103
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn6.Caption = "saldo"
        Me.GridColumn6.DisplayFormat.FormatString = "n2"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "SALDO"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.OptionsColumn.ShowInCustomizationForm = False
        Me.GridColumn6.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SALDO", "{0:n2}")})
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 103
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.Caption = "dani"
        Me.GridColumn7.DisplayFormat.FormatString = "n2"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "DANI"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        Me.GridColumn7.OptionsColumn.ShowInCustomizationForm = False
        Me.GridColumn7.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DANI", "{0:n2}")})
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 103
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn8.Caption = "kamata"
        Me.GridColumn8.DisplayFormat.FormatString = "n2"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "KAMATA"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowFocus = False
        Me.GridColumn8.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KAMATA", "{0:n2}")})
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn8.Width = 103
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "ID"
        Me.GridColumn9.FieldName = "ID"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.AllowFocus = False
        Me.GridColumn9.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn9.Width = 103
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "opis"
        Me.GridColumn10.FieldName = "OPIS"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowFocus = False
        Me.GridColumn10.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 113
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "vrsta"
        Me.GridColumn11.FieldName = "VRSTA"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.AllowFocus = False
        Me.GridColumn11.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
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
        'rgVrsta
        '
        Me.rgVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgVrsta.EditValue = CType(0, Short)
        Me.rgVrsta.EnterMoveNextControl = True
        Me.rgVrsta.Location = New System.Drawing.Point(740, 13)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrsta.Properties.Columns = 3
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "sve"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "racuni"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "uplate")})
        Me.rgVrsta.Size = New System.Drawing.Size(253, 29)
        Me.rgVrsta.TabIndex = 103
        '
        'lblPreko
        '
        Me.lblPreko.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPreko.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPreko.Appearance.Options.UseFont = True
        Me.lblPreko.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPreko.Location = New System.Drawing.Point(620, 21)
        Me.lblPreko.Name = "lblPreko"
        Me.lblPreko.Size = New System.Drawing.Size(27, 13)
        Me.lblPreko.TabIndex = 104
        Me.lblPreko.Text = "Preko"
        '
        'lblDana
        '
        Me.lblDana.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDana.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDana.Appearance.Options.UseFont = True
        Me.lblDana.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDana.Location = New System.Drawing.Point(710, 21)
        Me.lblDana.Name = "lblDana"
        Me.lblDana.Size = New System.Drawing.Size(24, 13)
        Me.lblDana.TabIndex = 105
        Me.lblDana.Text = "dana"
        '
        'spinPreko
        '
        Me.spinPreko.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spinPreko.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinPreko.Location = New System.Drawing.Point(651, 18)
        Me.spinPreko.Name = "spinPreko"
        Me.spinPreko.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinPreko.Properties.MaxValue = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.spinPreko.Size = New System.Drawing.Size(55, 20)
        Me.spinPreko.TabIndex = 106
        '
        'deOdDat
        '
        Me.deOdDat.EditValue = Nothing
        Me.deOdDat.Enabled = False
        Me.deOdDat.EnterMoveNextControl = True
        Me.deOdDat.Location = New System.Drawing.Point(86, 9)
        Me.deOdDat.Name = "deOdDat"
        Me.deOdDat.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDat.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDat.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDat.Properties.Mask.EditMask = ""
        Me.deOdDat.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDat.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDat.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 23, 0)
        Me.deOdDat.Size = New System.Drawing.Size(93, 20)
        Me.deOdDat.TabIndex = 107
        '
        'lblOdDat
        '
        Me.lblOdDat.Location = New System.Drawing.Point(11, 12)
        Me.lblOdDat.Name = "lblOdDat"
        Me.lblOdDat.Size = New System.Drawing.Size(41, 13)
        Me.lblOdDat.TabIndex = 108
        Me.lblOdDat.Text = "lblOdDat"
        '
        'chkOdDat
        '
        Me.chkOdDat.Location = New System.Drawing.Point(182, 8)
        Me.chkOdDat.Name = "chkOdDat"
        Me.chkOdDat.Properties.Caption = ""
        Me.chkOdDat.Size = New System.Drawing.Size(22, 20)
        Me.chkOdDat.TabIndex = 109
        '
        'GKKamataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1107, 598)
        Me.Controls.Add(Me.chkOdDat)
        Me.Controls.Add(Me.lblOdDat)
        Me.Controls.Add(Me.deOdDat)
        Me.Controls.Add(Me.spinPreko)
        Me.Controls.Add(Me.lblDana)
        Me.Controls.Add(Me.lblPreko)
        Me.Controls.Add(Me.rgVrsta)
        Me.Controls.Add(Me.GCPla)
        Me.Controls.Add(Me.txtPartner)
        Me.Controls.Add(Me.lbnPartner)
        Me.Controls.Add(Me.lblPartner)
        Me.Controls.Add(Me.deNaDan)
        Me.Controls.Add(Me.lblNaDan)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GControl)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1109, 630)
        Me.Name = "GKKamataForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKKamataForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deNaDan.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deNaDan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinPreko.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOdDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSALDO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDANI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents deNaDan As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblNaDan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colKAMATA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVRSTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCPla As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVPla As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colDANITOTAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKAMATAPOSTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblPreko As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDana As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinPreko As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents colVrstaNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents deOdDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkOdDat As DevExpress.XtraEditors.CheckEdit
End Class
