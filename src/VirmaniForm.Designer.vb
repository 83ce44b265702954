Partial Class VirmaniForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VirmaniForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.GControl = New DevExpress.XtraGrid.GridControl
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colVI_SELECT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_VIRMANID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_UPLATIO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_SVRHA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_PRIM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_MJESTO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_DATUM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_RAC1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_RAC2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_KM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_HITNO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_BPO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_VRSTAU = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_VRSTAP = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_OPCINA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_BUORG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_PNB = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_OD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_DO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_TIPVIRMANA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVI_TIP = New DevExpress.XtraGrid.Columns.GridColumn
        Me.xTC = New DevExpress.XtraTab.XtraTabControl
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage
        Me.lblTipVirmana = New DevExpress.XtraEditors.LabelControl
        Me.cboTipVirmana = New DevExpress.XtraEditors.ComboBoxEdit
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.btnPrintajNalog = New DevExpress.XtraBars.BarButtonItem
        Me.btnPrintajBlank = New DevExpress.XtraBars.BarButtonItem
        Me.btnPrintajDOS = New DevExpress.XtraBars.BarButtonItem
        Me.btnPrintajDOSPostavke = New DevExpress.XtraBars.BarButtonItem
        Me.btnPrintajEpson = New DevExpress.XtraBars.BarButtonItem
        Me.btnPrintaj = New DevExpress.XtraEditors.DropDownButton
        Me.PopupPrintaj = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.txtVI_HITNO = New DevExpress.XtraEditors.TextEdit
        Me.txtVI_PNB = New DevExpress.XtraEditors.TextEdit
        Me.lblVI_PNB = New DevExpress.XtraEditors.LabelControl
        Me.txtVI_BUORG = New DevExpress.XtraEditors.TextEdit
        Me.lblVI_BUORG = New DevExpress.XtraEditors.LabelControl
        Me.lblVI_DO = New DevExpress.XtraEditors.LabelControl
        Me.txtVI_DO = New DevExpress.XtraEditors.DateEdit
        Me.lblVI_OD = New DevExpress.XtraEditors.LabelControl
        Me.txtVI_OD = New DevExpress.XtraEditors.DateEdit
        Me.txtVI_OPCINA = New DevExpress.XtraEditors.TextEdit
        Me.lblVI_OPCINA = New DevExpress.XtraEditors.LabelControl
        Me.txtVI_VRSTAP = New DevExpress.XtraEditors.TextEdit
        Me.lblVI_VRSTAP = New DevExpress.XtraEditors.LabelControl
        Me.txtVI_VRSTAU = New DevExpress.XtraEditors.TextEdit
        Me.lblVI_VRSTAU = New DevExpress.XtraEditors.LabelControl
        Me.txtVI_BPO = New DevExpress.XtraEditors.TextEdit
        Me.lblVI_BPO = New DevExpress.XtraEditors.LabelControl
        Me.lblVI_HITNO = New DevExpress.XtraEditors.LabelControl
        Me.lblVI_KM = New DevExpress.XtraEditors.LabelControl
        Me.txtVI_RAC2 = New DevExpress.XtraEditors.TextEdit
        Me.lblVI_RAC2 = New DevExpress.XtraEditors.LabelControl
        Me.txtVI_RAC1 = New DevExpress.XtraEditors.TextEdit
        Me.lblVI_RAC1 = New DevExpress.XtraEditors.LabelControl
        Me.lblVI_PRIM = New DevExpress.XtraEditors.LabelControl
        Me.txtVI_PRIM = New DevExpress.XtraEditors.MemoEdit
        Me.lblVI_SVRHA = New DevExpress.XtraEditors.LabelControl
        Me.txtVI_SVRHA = New DevExpress.XtraEditors.MemoEdit
        Me.txtVI_MJESTO = New DevExpress.XtraEditors.TextEdit
        Me.lblVI_MJESTO = New DevExpress.XtraEditors.LabelControl
        Me.lblVI_DATUM = New DevExpress.XtraEditors.LabelControl
        Me.lblVI_UPLATIO = New DevExpress.XtraEditors.LabelControl
        Me.txtVI_DATUM = New DevExpress.XtraEditors.DateEdit
        Me.txtVI_UPLATIO = New DevExpress.XtraEditors.MemoEdit
        Me.ceVI_KM = New DevExpress.XtraEditors.CalcEdit
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.comboOpcije = New DevExpress.XtraEditors.ImageComboBoxEdit
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.SFD = New System.Windows.Forms.SaveFileDialog
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.cboTipVirmana.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrintaj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_HITNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_PNB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_BUORG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_DO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_DO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_OD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_OD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_OPCINA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_VRSTAP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_VRSTAU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_BPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_RAC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_RAC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_PRIM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_SVRHA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_MJESTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_DATUM.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_DATUM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVI_UPLATIO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVI_KM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(784, 80)
        Me.lblTIP.TabIndex = 3
        Me.lblTIP.Text = "lblTIP"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(708, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 5
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 95)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(650, 454)
        Me.GControl.TabIndex = 6
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVI_SELECT, Me.colVI_VIRMANID, Me.colVI_UPLATIO, Me.colVI_SVRHA, Me.colVI_PRIM, Me.colVI_MJESTO, Me.colVI_DATUM, Me.colVI_RAC1, Me.colVI_RAC2, Me.colVI_KM, Me.colVI_HITNO, Me.colVI_BPO, Me.colVI_VRSTAU, Me.colVI_VRSTAP, Me.colVI_OPCINA, Me.colVI_BUORG, Me.colVI_PNB, Me.colVI_OD, Me.colVI_DO, Me.coldatum_vrijeme, Me.colVI_TIPVIRMANA, Me.colVI_TIP})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.GroupCount = 1
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.AutoExpandAllGroups = True
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colVI_TIP, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colVI_SELECT
        '
        Me.colVI_SELECT.FieldName = "VI_SELECT"
        Me.colVI_SELECT.Name = "colVI_SELECT"
        Me.colVI_SELECT.OptionsColumn.AllowFocus = False
        Me.colVI_SELECT.OptionsColumn.ShowInCustomizationForm = False
        Me.colVI_SELECT.Width = 41
        '
        'colVI_VIRMANID
        '
        Me.colVI_VIRMANID.FieldName = "VI_VIRMANID"
        Me.colVI_VIRMANID.Name = "colVI_VIRMANID"
        Me.colVI_VIRMANID.OptionsColumn.AllowEdit = False
        Me.colVI_VIRMANID.OptionsColumn.AllowFocus = False
        Me.colVI_VIRMANID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colVI_UPLATIO
        '
        Me.colVI_UPLATIO.FieldName = "VI_UPLATIO"
        Me.colVI_UPLATIO.Name = "colVI_UPLATIO"
        Me.colVI_UPLATIO.OptionsColumn.AllowEdit = False
        Me.colVI_UPLATIO.OptionsColumn.AllowFocus = False
        Me.colVI_UPLATIO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVI_UPLATIO.Visible = True
        Me.colVI_UPLATIO.VisibleIndex = 0
        Me.colVI_UPLATIO.Width = 203
        '
        'colVI_SVRHA
        '
        Me.colVI_SVRHA.FieldName = "VI_SVRHA"
        Me.colVI_SVRHA.Name = "colVI_SVRHA"
        Me.colVI_SVRHA.OptionsColumn.AllowEdit = False
        Me.colVI_SVRHA.OptionsColumn.AllowFocus = False
        Me.colVI_SVRHA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVI_SVRHA.Visible = True
        Me.colVI_SVRHA.VisibleIndex = 1
        Me.colVI_SVRHA.Width = 203
        '
        'colVI_PRIM
        '
        Me.colVI_PRIM.FieldName = "VI_PRIM"
        Me.colVI_PRIM.Name = "colVI_PRIM"
        Me.colVI_PRIM.OptionsColumn.AllowEdit = False
        Me.colVI_PRIM.OptionsColumn.AllowFocus = False
        Me.colVI_PRIM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVI_PRIM.Visible = True
        Me.colVI_PRIM.VisibleIndex = 2
        Me.colVI_PRIM.Width = 210
        '
        'colVI_MJESTO
        '
        Me.colVI_MJESTO.FieldName = "VI_MJESTO"
        Me.colVI_MJESTO.Name = "colVI_MJESTO"
        Me.colVI_MJESTO.OptionsColumn.AllowEdit = False
        Me.colVI_MJESTO.OptionsColumn.AllowFocus = False
        Me.colVI_MJESTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVI_DATUM
        '
        Me.colVI_DATUM.FieldName = "VI_DATUM"
        Me.colVI_DATUM.Name = "colVI_DATUM"
        Me.colVI_DATUM.OptionsColumn.AllowEdit = False
        Me.colVI_DATUM.OptionsColumn.AllowFocus = False
        Me.colVI_DATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVI_RAC1
        '
        Me.colVI_RAC1.FieldName = "VI_RAC1"
        Me.colVI_RAC1.Name = "colVI_RAC1"
        Me.colVI_RAC1.OptionsColumn.AllowEdit = False
        Me.colVI_RAC1.OptionsColumn.AllowFocus = False
        Me.colVI_RAC1.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVI_RAC2
        '
        Me.colVI_RAC2.FieldName = "VI_RAC2"
        Me.colVI_RAC2.Name = "colVI_RAC2"
        Me.colVI_RAC2.OptionsColumn.AllowEdit = False
        Me.colVI_RAC2.OptionsColumn.AllowFocus = False
        Me.colVI_RAC2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVI_KM
        '
        Me.colVI_KM.AppearanceHeader.Options.UseTextOptions = True
        Me.colVI_KM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVI_KM.DisplayFormat.FormatString = "n2"
        Me.colVI_KM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVI_KM.FieldName = "VI_KM"
        Me.colVI_KM.Name = "colVI_KM"
        Me.colVI_KM.OptionsColumn.AllowEdit = False
        Me.colVI_KM.OptionsColumn.AllowFocus = False
        Me.colVI_KM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVI_KM.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VI_KM", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colVI_KM.Visible = True
        Me.colVI_KM.VisibleIndex = 3
        '
        'colVI_HITNO
        '
        Me.colVI_HITNO.FieldName = "VI_HITNO"
        Me.colVI_HITNO.Name = "colVI_HITNO"
        Me.colVI_HITNO.OptionsColumn.AllowEdit = False
        Me.colVI_HITNO.OptionsColumn.AllowFocus = False
        '
        'colVI_BPO
        '
        Me.colVI_BPO.FieldName = "VI_BPO"
        Me.colVI_BPO.Name = "colVI_BPO"
        Me.colVI_BPO.OptionsColumn.AllowEdit = False
        Me.colVI_BPO.OptionsColumn.AllowFocus = False
        Me.colVI_BPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVI_VRSTAU
        '
        Me.colVI_VRSTAU.FieldName = "VI_VRSTAU"
        Me.colVI_VRSTAU.Name = "colVI_VRSTAU"
        Me.colVI_VRSTAU.OptionsColumn.AllowEdit = False
        Me.colVI_VRSTAU.OptionsColumn.AllowFocus = False
        Me.colVI_VRSTAU.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVI_VRSTAP
        '
        Me.colVI_VRSTAP.FieldName = "VI_VRSTAP"
        Me.colVI_VRSTAP.Name = "colVI_VRSTAP"
        Me.colVI_VRSTAP.OptionsColumn.AllowEdit = False
        Me.colVI_VRSTAP.OptionsColumn.AllowFocus = False
        Me.colVI_VRSTAP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVI_OPCINA
        '
        Me.colVI_OPCINA.FieldName = "VI_OPCINA"
        Me.colVI_OPCINA.Name = "colVI_OPCINA"
        Me.colVI_OPCINA.OptionsColumn.AllowEdit = False
        Me.colVI_OPCINA.OptionsColumn.AllowFocus = False
        Me.colVI_OPCINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVI_BUORG
        '
        Me.colVI_BUORG.FieldName = "VI_BUORG"
        Me.colVI_BUORG.Name = "colVI_BUORG"
        Me.colVI_BUORG.OptionsColumn.AllowEdit = False
        Me.colVI_BUORG.OptionsColumn.AllowFocus = False
        Me.colVI_BUORG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVI_PNB
        '
        Me.colVI_PNB.FieldName = "VI_PNB"
        Me.colVI_PNB.Name = "colVI_PNB"
        Me.colVI_PNB.OptionsColumn.AllowEdit = False
        Me.colVI_PNB.OptionsColumn.AllowFocus = False
        Me.colVI_PNB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVI_OD
        '
        Me.colVI_OD.FieldName = "VI_OD"
        Me.colVI_OD.Name = "colVI_OD"
        Me.colVI_OD.OptionsColumn.AllowEdit = False
        Me.colVI_OD.OptionsColumn.AllowFocus = False
        Me.colVI_OD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVI_DO
        '
        Me.colVI_DO.FieldName = "VI_DO"
        Me.colVI_DO.Name = "colVI_DO"
        Me.colVI_DO.OptionsColumn.AllowEdit = False
        Me.colVI_DO.OptionsColumn.AllowFocus = False
        Me.colVI_DO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'coldatum_vrijeme
        '
        Me.coldatum_vrijeme.FieldName = "datum_vrijeme"
        Me.coldatum_vrijeme.Name = "coldatum_vrijeme"
        Me.coldatum_vrijeme.OptionsColumn.AllowEdit = False
        Me.coldatum_vrijeme.OptionsColumn.AllowFocus = False
        Me.coldatum_vrijeme.OptionsColumn.ShowInCustomizationForm = False
        '
        'colVI_TIPVIRMANA
        '
        Me.colVI_TIPVIRMANA.FieldName = "VI_TIPVIRMANA"
        Me.colVI_TIPVIRMANA.Name = "colVI_TIPVIRMANA"
        Me.colVI_TIPVIRMANA.OptionsColumn.AllowEdit = False
        Me.colVI_TIPVIRMANA.OptionsColumn.AllowFocus = False
        Me.colVI_TIPVIRMANA.OptionsColumn.ShowInCustomizationForm = False
        Me.colVI_TIPVIRMANA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVI_TIP
        '
        Me.colVI_TIP.FieldName = "VI_TIP"
        Me.colVI_TIP.Name = "colVI_TIP"
        Me.colVI_TIP.OptionsColumn.AllowEdit = False
        Me.colVI_TIP.OptionsColumn.AllowFocus = False
        Me.colVI_TIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVI_TIP.Visible = True
        Me.colVI_TIP.VisibleIndex = 5
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(93, 69)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(650, 454)
        Me.xTC.TabIndex = 22
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.lblTipVirmana)
        Me.xTP1.Controls.Add(Me.cboTipVirmana)
        Me.xTP1.Controls.Add(Me.txtVI_HITNO)
        Me.xTP1.Controls.Add(Me.txtVI_PNB)
        Me.xTP1.Controls.Add(Me.lblVI_PNB)
        Me.xTP1.Controls.Add(Me.txtVI_BUORG)
        Me.xTP1.Controls.Add(Me.lblVI_BUORG)
        Me.xTP1.Controls.Add(Me.lblVI_DO)
        Me.xTP1.Controls.Add(Me.txtVI_DO)
        Me.xTP1.Controls.Add(Me.lblVI_OD)
        Me.xTP1.Controls.Add(Me.txtVI_OD)
        Me.xTP1.Controls.Add(Me.txtVI_OPCINA)
        Me.xTP1.Controls.Add(Me.lblVI_OPCINA)
        Me.xTP1.Controls.Add(Me.txtVI_VRSTAP)
        Me.xTP1.Controls.Add(Me.lblVI_VRSTAP)
        Me.xTP1.Controls.Add(Me.txtVI_VRSTAU)
        Me.xTP1.Controls.Add(Me.lblVI_VRSTAU)
        Me.xTP1.Controls.Add(Me.txtVI_BPO)
        Me.xTP1.Controls.Add(Me.lblVI_BPO)
        Me.xTP1.Controls.Add(Me.lblVI_HITNO)
        Me.xTP1.Controls.Add(Me.lblVI_KM)
        Me.xTP1.Controls.Add(Me.txtVI_RAC2)
        Me.xTP1.Controls.Add(Me.lblVI_RAC2)
        Me.xTP1.Controls.Add(Me.txtVI_RAC1)
        Me.xTP1.Controls.Add(Me.lblVI_RAC1)
        Me.xTP1.Controls.Add(Me.lblVI_PRIM)
        Me.xTP1.Controls.Add(Me.txtVI_PRIM)
        Me.xTP1.Controls.Add(Me.lblVI_SVRHA)
        Me.xTP1.Controls.Add(Me.txtVI_SVRHA)
        Me.xTP1.Controls.Add(Me.txtVI_MJESTO)
        Me.xTP1.Controls.Add(Me.lblVI_MJESTO)
        Me.xTP1.Controls.Add(Me.lblVI_DATUM)
        Me.xTP1.Controls.Add(Me.lblVI_UPLATIO)
        Me.xTP1.Controls.Add(Me.txtVI_DATUM)
        Me.xTP1.Controls.Add(Me.txtVI_UPLATIO)
        Me.xTP1.Controls.Add(Me.ceVI_KM)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(648, 429)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'lblTipVirmana
        '
        Me.lblTipVirmana.Location = New System.Drawing.Point(289, 400)
        Me.lblTipVirmana.Name = "lblTipVirmana"
        Me.lblTipVirmana.Size = New System.Drawing.Size(62, 13)
        Me.lblTipVirmana.TabIndex = 18
        Me.lblTipVirmana.Text = "lblTipVirmana"
        '
        'cboTipVirmana
        '
        Me.cboTipVirmana.EnterMoveNextControl = True
        Me.cboTipVirmana.Location = New System.Drawing.Point(357, 397)
        Me.cboTipVirmana.MenuManager = Me.BarManager1
        Me.cboTipVirmana.Name = "cboTipVirmana"
        Me.cboTipVirmana.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboTipVirmana.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboTipVirmana.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTipVirmana.Properties.DropDownRows = 8
        Me.cboTipVirmana.Properties.ImmediatePopup = True
        Me.cboTipVirmana.Size = New System.Drawing.Size(177, 20)
        Me.cboTipVirmana.TabIndex = 19
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnPrintajNalog, Me.btnPrintajBlank, Me.btnPrintajDOS, Me.btnPrintajDOSPostavke, Me.btnPrintajEpson})
        Me.BarManager1.MaxItemId = 27
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 562)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 562)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 562)
        '
        'btnPrintajNalog
        '
        Me.btnPrintajNalog.Caption = "PrintajNalog"
        Me.btnPrintajNalog.Id = 16
        Me.btnPrintajNalog.ImageOptions.Image = CType(resources.GetObject("btnPrintajNalog.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintajNalog.Name = "btnPrintajNalog"
        '
        'btnPrintajBlank
        '
        Me.btnPrintajBlank.Caption = "PritnajBlank"
        Me.btnPrintajBlank.Id = 23
        Me.btnPrintajBlank.ImageOptions.Image = CType(resources.GetObject("btnPrintajBlank.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintajBlank.Name = "btnPrintajBlank"
        '
        'btnPrintajDOS
        '
        Me.btnPrintajDOS.Caption = "PrintajDOS"
        Me.btnPrintajDOS.Id = 24
        Me.btnPrintajDOS.ImageOptions.Image = CType(resources.GetObject("btnPrintajDOS.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintajDOS.Name = "btnPrintajDOS"
        '
        'btnPrintajDOSPostavke
        '
        Me.btnPrintajDOSPostavke.Caption = "PrintajDOSPostavke"
        Me.btnPrintajDOSPostavke.Id = 25
        Me.btnPrintajDOSPostavke.ImageOptions.Image = CType(resources.GetObject("btnPrintajDOSPostavke.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintajDOSPostavke.Name = "btnPrintajDOSPostavke"
        '
        'btnPrintajEpson
        '
        Me.btnPrintajEpson.Caption = "PrintajEpson"
        Me.btnPrintajEpson.Id = 26
        Me.btnPrintajEpson.ImageOptions.Image = CType(resources.GetObject("btnPrintajEpson.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintajEpson.Name = "btnPrintajEpson"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.DropDownControl = Me.PopupPrintaj
        Me.btnPrintaj.Location = New System.Drawing.Point(676, 477)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.BarManager1.SetPopupContextMenu(Me.btnPrintaj, Me.PopupPrintaj)
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 37
        Me.btnPrintaj.Text = "Printaj"
        '
        'PopupPrintaj
        '
        Me.PopupPrintaj.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintajNalog), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintajBlank, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintajDOSPostavke, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintajDOS), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintajEpson)})
        Me.PopupPrintaj.Manager = Me.BarManager1
        Me.PopupPrintaj.Name = "PopupPrintaj"
        '
        'txtVI_HITNO
        '
        Me.txtVI_HITNO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVI_HITNO.EditValue = ""
        Me.txtVI_HITNO.EnterMoveNextControl = True
        Me.txtVI_HITNO.Location = New System.Drawing.Point(544, 120)
        Me.txtVI_HITNO.Name = "txtVI_HITNO"
        Me.txtVI_HITNO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_HITNO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_HITNO.Properties.MaxLength = 1
        Me.txtVI_HITNO.Size = New System.Drawing.Size(20, 20)
        Me.txtVI_HITNO.TabIndex = 9
        '
        'txtVI_PNB
        '
        Me.txtVI_PNB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVI_PNB.EditValue = ""
        Me.txtVI_PNB.EnterMoveNextControl = True
        Me.txtVI_PNB.Location = New System.Drawing.Point(357, 347)
        Me.txtVI_PNB.Name = "txtVI_PNB"
        Me.txtVI_PNB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_PNB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_PNB.Properties.MaxLength = 10
        Me.txtVI_PNB.Size = New System.Drawing.Size(254, 20)
        Me.txtVI_PNB.TabIndex = 17
        '
        'lblVI_PNB
        '
        Me.lblVI_PNB.Location = New System.Drawing.Point(357, 328)
        Me.lblVI_PNB.Name = "lblVI_PNB"
        Me.lblVI_PNB.Size = New System.Drawing.Size(45, 13)
        Me.lblVI_PNB.TabIndex = 47
        Me.lblVI_PNB.Text = "lblVI_PNB"
        '
        'txtVI_BUORG
        '
        Me.txtVI_BUORG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVI_BUORG.EditValue = ""
        Me.txtVI_BUORG.EnterMoveNextControl = True
        Me.txtVI_BUORG.Location = New System.Drawing.Point(357, 302)
        Me.txtVI_BUORG.Name = "txtVI_BUORG"
        Me.txtVI_BUORG.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_BUORG.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_BUORG.Properties.MaxLength = 7
        Me.txtVI_BUORG.Size = New System.Drawing.Size(254, 20)
        Me.txtVI_BUORG.TabIndex = 16
        '
        'lblVI_BUORG
        '
        Me.lblVI_BUORG.Location = New System.Drawing.Point(357, 283)
        Me.lblVI_BUORG.Name = "lblVI_BUORG"
        Me.lblVI_BUORG.Size = New System.Drawing.Size(61, 13)
        Me.lblVI_BUORG.TabIndex = 45
        Me.lblVI_BUORG.Text = "lblVI_BUORG"
        '
        'lblVI_DO
        '
        Me.lblVI_DO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVI_DO.Location = New System.Drawing.Point(518, 236)
        Me.lblVI_DO.Name = "lblVI_DO"
        Me.lblVI_DO.Size = New System.Drawing.Size(41, 13)
        Me.lblVI_DO.TabIndex = 43
        Me.lblVI_DO.Text = "lblVI_DO"
        '
        'txtVI_DO
        '
        Me.txtVI_DO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVI_DO.EditValue = Nothing
        Me.txtVI_DO.EnterMoveNextControl = True
        Me.txtVI_DO.Location = New System.Drawing.Point(518, 255)
        Me.txtVI_DO.Name = "txtVI_DO"
        Me.txtVI_DO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_DO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_DO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVI_DO.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtVI_DO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVI_DO.Properties.Mask.EditMask = ""
        Me.txtVI_DO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtVI_DO.Properties.MaxLength = 13
        Me.txtVI_DO.Size = New System.Drawing.Size(93, 20)
        Me.txtVI_DO.TabIndex = 15
        '
        'lblVI_OD
        '
        Me.lblVI_OD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVI_OD.Location = New System.Drawing.Point(518, 194)
        Me.lblVI_OD.Name = "lblVI_OD"
        Me.lblVI_OD.Size = New System.Drawing.Size(41, 13)
        Me.lblVI_OD.TabIndex = 41
        Me.lblVI_OD.Text = "lblVI_OD"
        '
        'txtVI_OD
        '
        Me.txtVI_OD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVI_OD.EditValue = Nothing
        Me.txtVI_OD.EnterMoveNextControl = True
        Me.txtVI_OD.Location = New System.Drawing.Point(518, 210)
        Me.txtVI_OD.Name = "txtVI_OD"
        Me.txtVI_OD.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_OD.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_OD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVI_OD.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtVI_OD.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVI_OD.Properties.Mask.EditMask = ""
        Me.txtVI_OD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtVI_OD.Properties.MaxLength = 13
        Me.txtVI_OD.Size = New System.Drawing.Size(93, 20)
        Me.txtVI_OD.TabIndex = 14
        '
        'txtVI_OPCINA
        '
        Me.txtVI_OPCINA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVI_OPCINA.EditValue = ""
        Me.txtVI_OPCINA.EnterMoveNextControl = True
        Me.txtVI_OPCINA.Location = New System.Drawing.Point(357, 255)
        Me.txtVI_OPCINA.Name = "txtVI_OPCINA"
        Me.txtVI_OPCINA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_OPCINA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_OPCINA.Properties.MaxLength = 3
        Me.txtVI_OPCINA.Size = New System.Drawing.Size(153, 20)
        Me.txtVI_OPCINA.TabIndex = 13
        '
        'lblVI_OPCINA
        '
        Me.lblVI_OPCINA.Location = New System.Drawing.Point(357, 236)
        Me.lblVI_OPCINA.Name = "lblVI_OPCINA"
        Me.lblVI_OPCINA.Size = New System.Drawing.Size(65, 13)
        Me.lblVI_OPCINA.TabIndex = 39
        Me.lblVI_OPCINA.Text = "lblVI_OPCINA"
        '
        'txtVI_VRSTAP
        '
        Me.txtVI_VRSTAP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVI_VRSTAP.EditValue = ""
        Me.txtVI_VRSTAP.EnterMoveNextControl = True
        Me.txtVI_VRSTAP.Location = New System.Drawing.Point(357, 210)
        Me.txtVI_VRSTAP.Name = "txtVI_VRSTAP"
        Me.txtVI_VRSTAP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_VRSTAP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_VRSTAP.Properties.MaxLength = 6
        Me.txtVI_VRSTAP.Size = New System.Drawing.Size(153, 20)
        Me.txtVI_VRSTAP.TabIndex = 12
        '
        'lblVI_VRSTAP
        '
        Me.lblVI_VRSTAP.Location = New System.Drawing.Point(357, 191)
        Me.lblVI_VRSTAP.Name = "lblVI_VRSTAP"
        Me.lblVI_VRSTAP.Size = New System.Drawing.Size(64, 13)
        Me.lblVI_VRSTAP.TabIndex = 37
        Me.lblVI_VRSTAP.Text = "lblVI_VRSTAP"
        '
        'txtVI_VRSTAU
        '
        Me.txtVI_VRSTAU.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVI_VRSTAU.EditValue = ""
        Me.txtVI_VRSTAU.EnterMoveNextControl = True
        Me.txtVI_VRSTAU.Location = New System.Drawing.Point(518, 165)
        Me.txtVI_VRSTAU.Name = "txtVI_VRSTAU"
        Me.txtVI_VRSTAU.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_VRSTAU.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_VRSTAU.Properties.MaxLength = 1
        Me.txtVI_VRSTAU.Size = New System.Drawing.Size(93, 20)
        Me.txtVI_VRSTAU.TabIndex = 11
        '
        'lblVI_VRSTAU
        '
        Me.lblVI_VRSTAU.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVI_VRSTAU.Location = New System.Drawing.Point(518, 146)
        Me.lblVI_VRSTAU.Name = "lblVI_VRSTAU"
        Me.lblVI_VRSTAU.Size = New System.Drawing.Size(65, 13)
        Me.lblVI_VRSTAU.TabIndex = 35
        Me.lblVI_VRSTAU.Text = "lblVI_VRSTAU"
        '
        'txtVI_BPO
        '
        Me.txtVI_BPO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVI_BPO.EditValue = ""
        Me.txtVI_BPO.EnterMoveNextControl = True
        Me.txtVI_BPO.Location = New System.Drawing.Point(357, 165)
        Me.txtVI_BPO.Name = "txtVI_BPO"
        Me.txtVI_BPO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_BPO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_BPO.Properties.MaxLength = 13
        Me.txtVI_BPO.Size = New System.Drawing.Size(153, 20)
        Me.txtVI_BPO.TabIndex = 10
        '
        'lblVI_BPO
        '
        Me.lblVI_BPO.Location = New System.Drawing.Point(357, 146)
        Me.lblVI_BPO.Name = "lblVI_BPO"
        Me.lblVI_BPO.Size = New System.Drawing.Size(46, 13)
        Me.lblVI_BPO.TabIndex = 33
        Me.lblVI_BPO.Text = "lblVI_BPO"
        '
        'lblVI_HITNO
        '
        Me.lblVI_HITNO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVI_HITNO.Location = New System.Drawing.Point(570, 123)
        Me.lblVI_HITNO.Name = "lblVI_HITNO"
        Me.lblVI_HITNO.Size = New System.Drawing.Size(32, 13)
        Me.lblVI_HITNO.TabIndex = 31
        Me.lblVI_HITNO.Text = "HITNO"
        '
        'lblVI_KM
        '
        Me.lblVI_KM.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblVI_KM.Appearance.Options.UseFont = True
        Me.lblVI_KM.Appearance.Options.UseTextOptions = True
        Me.lblVI_KM.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblVI_KM.Location = New System.Drawing.Point(374, 122)
        Me.lblVI_KM.Name = "lblVI_KM"
        Me.lblVI_KM.Size = New System.Drawing.Size(19, 14)
        Me.lblVI_KM.TabIndex = 29
        Me.lblVI_KM.Text = "KM"
        '
        'txtVI_RAC2
        '
        Me.txtVI_RAC2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVI_RAC2.EditValue = ""
        Me.txtVI_RAC2.EnterMoveNextControl = True
        Me.txtVI_RAC2.Location = New System.Drawing.Point(357, 75)
        Me.txtVI_RAC2.Name = "txtVI_RAC2"
        Me.txtVI_RAC2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_RAC2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_RAC2.Properties.MaxLength = 24
        Me.txtVI_RAC2.Size = New System.Drawing.Size(254, 20)
        Me.txtVI_RAC2.TabIndex = 7
        '
        'lblVI_RAC2
        '
        Me.lblVI_RAC2.Location = New System.Drawing.Point(357, 56)
        Me.lblVI_RAC2.Name = "lblVI_RAC2"
        Me.lblVI_RAC2.Size = New System.Drawing.Size(53, 13)
        Me.lblVI_RAC2.TabIndex = 27
        Me.lblVI_RAC2.Text = "lblVI_RAC2"
        '
        'txtVI_RAC1
        '
        Me.txtVI_RAC1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVI_RAC1.EditValue = ""
        Me.txtVI_RAC1.EnterMoveNextControl = True
        Me.txtVI_RAC1.Location = New System.Drawing.Point(357, 30)
        Me.txtVI_RAC1.Name = "txtVI_RAC1"
        Me.txtVI_RAC1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_RAC1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_RAC1.Properties.MaxLength = 24
        Me.txtVI_RAC1.Size = New System.Drawing.Size(254, 20)
        Me.txtVI_RAC1.TabIndex = 6
        '
        'lblVI_RAC1
        '
        Me.lblVI_RAC1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVI_RAC1.Appearance.Options.UseFont = True
        Me.lblVI_RAC1.Location = New System.Drawing.Point(357, 11)
        Me.lblVI_RAC1.Name = "lblVI_RAC1"
        Me.lblVI_RAC1.Size = New System.Drawing.Size(53, 13)
        Me.lblVI_RAC1.TabIndex = 25
        Me.lblVI_RAC1.Text = "lblVI_RAC1"
        '
        'lblVI_PRIM
        '
        Me.lblVI_PRIM.Location = New System.Drawing.Point(83, 186)
        Me.lblVI_PRIM.Name = "lblVI_PRIM"
        Me.lblVI_PRIM.Size = New System.Drawing.Size(51, 13)
        Me.lblVI_PRIM.TabIndex = 22
        Me.lblVI_PRIM.Text = "lblVI_PRIM"
        '
        'txtVI_PRIM
        '
        Me.txtVI_PRIM.EditValue = ""
        Me.txtVI_PRIM.EnterMoveNextControl = True
        Me.txtVI_PRIM.Location = New System.Drawing.Point(83, 205)
        Me.txtVI_PRIM.Name = "txtVI_PRIM"
        Me.txtVI_PRIM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_PRIM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_PRIM.Properties.MaxLength = 128
        Me.txtVI_PRIM.Size = New System.Drawing.Size(250, 60)
        Me.txtVI_PRIM.TabIndex = 3
        '
        'lblVI_SVRHA
        '
        Me.lblVI_SVRHA.Location = New System.Drawing.Point(83, 101)
        Me.lblVI_SVRHA.Name = "lblVI_SVRHA"
        Me.lblVI_SVRHA.Size = New System.Drawing.Size(59, 13)
        Me.lblVI_SVRHA.TabIndex = 20
        Me.lblVI_SVRHA.Text = "lblVI_SVRHA"
        '
        'txtVI_SVRHA
        '
        Me.txtVI_SVRHA.EditValue = ""
        Me.txtVI_SVRHA.EnterMoveNextControl = True
        Me.txtVI_SVRHA.Location = New System.Drawing.Point(83, 120)
        Me.txtVI_SVRHA.Name = "txtVI_SVRHA"
        Me.txtVI_SVRHA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_SVRHA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_SVRHA.Properties.MaxLength = 128
        Me.txtVI_SVRHA.Size = New System.Drawing.Size(250, 60)
        Me.txtVI_SVRHA.TabIndex = 2
        '
        'txtVI_MJESTO
        '
        Me.txtVI_MJESTO.EditValue = ""
        Me.txtVI_MJESTO.EnterMoveNextControl = True
        Me.txtVI_MJESTO.Location = New System.Drawing.Point(83, 302)
        Me.txtVI_MJESTO.Name = "txtVI_MJESTO"
        Me.txtVI_MJESTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_MJESTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_MJESTO.Properties.MaxLength = 24
        Me.txtVI_MJESTO.Size = New System.Drawing.Size(250, 20)
        Me.txtVI_MJESTO.TabIndex = 4
        '
        'lblVI_MJESTO
        '
        Me.lblVI_MJESTO.Location = New System.Drawing.Point(83, 283)
        Me.lblVI_MJESTO.Name = "lblVI_MJESTO"
        Me.lblVI_MJESTO.Size = New System.Drawing.Size(65, 13)
        Me.lblVI_MJESTO.TabIndex = 17
        Me.lblVI_MJESTO.Text = "lblVI_MJESTO"
        '
        'lblVI_DATUM
        '
        Me.lblVI_DATUM.Location = New System.Drawing.Point(83, 328)
        Me.lblVI_DATUM.Name = "lblVI_DATUM"
        Me.lblVI_DATUM.Size = New System.Drawing.Size(61, 13)
        Me.lblVI_DATUM.TabIndex = 5
        Me.lblVI_DATUM.Text = "lblVI_DATUM"
        '
        'lblVI_UPLATIO
        '
        Me.lblVI_UPLATIO.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVI_UPLATIO.Appearance.Options.UseFont = True
        Me.lblVI_UPLATIO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVI_UPLATIO.Location = New System.Drawing.Point(83, 11)
        Me.lblVI_UPLATIO.Name = "lblVI_UPLATIO"
        Me.lblVI_UPLATIO.Size = New System.Drawing.Size(69, 13)
        Me.lblVI_UPLATIO.TabIndex = 0
        Me.lblVI_UPLATIO.Text = "lblVI_UPLATIO"
        '
        'txtVI_DATUM
        '
        Me.txtVI_DATUM.EditValue = Nothing
        Me.txtVI_DATUM.EnterMoveNextControl = True
        Me.txtVI_DATUM.Location = New System.Drawing.Point(83, 347)
        Me.txtVI_DATUM.Name = "txtVI_DATUM"
        Me.txtVI_DATUM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_DATUM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_DATUM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVI_DATUM.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtVI_DATUM.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVI_DATUM.Properties.Mask.EditMask = ""
        Me.txtVI_DATUM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtVI_DATUM.Properties.MaxLength = 13
        Me.txtVI_DATUM.Size = New System.Drawing.Size(250, 20)
        Me.txtVI_DATUM.TabIndex = 5
        '
        'txtVI_UPLATIO
        '
        Me.txtVI_UPLATIO.EditValue = ""
        Me.txtVI_UPLATIO.EnterMoveNextControl = True
        Me.txtVI_UPLATIO.Location = New System.Drawing.Point(83, 30)
        Me.txtVI_UPLATIO.Name = "txtVI_UPLATIO"
        Me.txtVI_UPLATIO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVI_UPLATIO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVI_UPLATIO.Properties.MaxLength = 128
        Me.txtVI_UPLATIO.Size = New System.Drawing.Size(250, 60)
        Me.txtVI_UPLATIO.TabIndex = 1
        '
        'ceVI_KM
        '
        Me.ceVI_KM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceVI_KM.EditValue = ""
        Me.ceVI_KM.EnterMoveNextControl = True
        Me.ceVI_KM.Location = New System.Drawing.Point(399, 120)
        Me.ceVI_KM.Name = "ceVI_KM"
        Me.ceVI_KM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVI_KM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVI_KM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVI_KM.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVI_KM.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVI_KM.Properties.EditFormat.FormatString = "n2"
        Me.ceVI_KM.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVI_KM.Properties.Mask.EditMask = "n2"
        Me.ceVI_KM.Properties.MaxLength = 100
        Me.ceVI_KM.Properties.Precision = 2
        Me.ceVI_KM.Size = New System.Drawing.Size(139, 20)
        Me.ceVI_KM.TabIndex = 8
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(676, 517)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 34
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(676, 439)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 33
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(676, 401)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 32
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(676, 363)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 31
        Me.btnNovi.Text = "Novi"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Putni Nalozi"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Soft"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Putni Nalozi"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Putni Nalozi"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Putni Nalozi"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Putni Nalozi"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GControl
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'comboOpcije
        '
        Me.comboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOpcije.EnterMoveNextControl = True
        Me.comboOpcije.Location = New System.Drawing.Point(749, 92)
        Me.comboOpcije.Name = "comboOpcije"
        Me.comboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.comboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.comboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.comboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.comboOpcije.Properties.DropDownRows = 36
        Me.comboOpcije.Properties.SmallImages = Me.imgList
        Me.comboOpcije.Size = New System.Drawing.Size(20, 18)
        Me.comboOpcije.TabIndex = 43
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "arrow_left_16.png")
        Me.imgList.Images.SetKeyName(1, "arrow_right_16.png")
        Me.imgList.Images.SetKeyName(2, "autofit_16.png")
        Me.imgList.Images.SetKeyName(3, "floppy_16.png")
        Me.imgList.Images.SetKeyName(4, "restore_16.png")
        Me.imgList.Images.SetKeyName(5, "servis_exist_16.png")
        '
        'SFD
        '
        Me.SFD.Title = "Export..."
        '
        'VirmaniForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.comboOpcije)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("VirmaniForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "VirmaniForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VirmaniForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.cboTipVirmana.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrintaj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_HITNO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_PNB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_BUORG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_DO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_DO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_OD.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_OD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_OPCINA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_VRSTAP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_VRSTAU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_BPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_RAC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_RAC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_PRIM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_SVRHA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_MJESTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_DATUM.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_DATUM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVI_UPLATIO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVI_KM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
