Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResourcesForm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResourcesForm))
        Me.btnTransfer = New DevExpress.XtraEditors.SimpleButton
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit
        Me.lblOdDat = New DevExpress.XtraEditors.LabelControl
        Me.cboOdDat = New DevExpress.XtraEditors.DateEdit
        Me.cboDoDat = New DevExpress.XtraEditors.DateEdit
        Me.lblDoDat = New DevExpress.XtraEditors.LabelControl
        Me.GCRates = New DevExpress.XtraGrid.GridControl
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.col_RAT_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_RAT_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_ART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_SKC_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PG = New DevExpress.XtraPivotGrid.PivotGridControl
        Me.f_Godina = New DevExpress.XtraPivotGrid.PivotGridField
        Me.f_MjesecOpsino = New DevExpress.XtraPivotGrid.PivotGridField
        Me.f_DanBroj = New DevExpress.XtraPivotGrid.PivotGridField
        Me.f_DanOpisno = New DevExpress.XtraPivotGrid.PivotGridField
        Me.f_Broj = New DevExpress.XtraPivotGrid.PivotGridField
        Me.f_Tip = New DevExpress.XtraPivotGrid.PivotGridField
        Me.f_Kategorija = New DevExpress.XtraPivotGrid.PivotGridField
        Me.f_HC = New DevExpress.XtraPivotGrid.PivotGridField
        Me.f_MT = New DevExpress.XtraPivotGrid.PivotGridField
        Me.f_Brojac = New DevExpress.XtraPivotGrid.PivotGridField
        Me.TLO = New System.Windows.Forms.TableLayoutPanel
        Me.GCStruktura = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.col_Artikal2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_Naziv2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_Freq = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_UCijeni = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_KOL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ceSobe = New DevExpress.XtraEditors.CheckEdit
        Me.seKol = New DevExpress.XtraEditors.SpinEdit
        Me.lblKol = New DevExpress.XtraEditors.LabelControl
        Me.ceOverBooking = New DevExpress.XtraEditors.CheckEdit
        Me.gcKol = New DevExpress.XtraEditors.GroupControl
        Me.ceSve = New DevExpress.XtraEditors.CheckEdit
        Me.imlHotelStatusi = New System.Windows.Forms.ImageList(Me.components)
        Me.ceBoravci = New DevExpress.XtraEditors.CheckEdit
        Me.cmdPrint = New DevExpress.XtraEditors.SimpleButton
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.cmdInfo = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCSV = New DevExpress.XtraEditors.SimpleButton
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOdDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOdDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDoDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDoDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCRates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TLO.SuspendLayout()
        CType(Me.GCStruktura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSobe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seKol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOverBooking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcKol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcKol.SuspendLayout()
        CType(Me.ceSve.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBoravci.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink1.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnTransfer
        '
        Me.btnTransfer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTransfer.Appearance.Options.UseTextOptions = True
        Me.btnTransfer.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnTransfer.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnTransfer.Location = New System.Drawing.Point(582, 528)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(96, 32)
        Me.btnTransfer.TabIndex = 60
        Me.btnTransfer.Text = "transfer"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(684, 528)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 32)
        Me.btnClose.TabIndex = 59
        Me.btnClose.Text = "cancel"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(760, 12)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 4
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(20, 18)
        Me.cboOpcije.TabIndex = 61
        '
        'lblOdDat
        '
        Me.lblOdDat.Location = New System.Drawing.Point(12, 15)
        Me.lblOdDat.Name = "lblOdDat"
        Me.lblOdDat.Size = New System.Drawing.Size(41, 13)
        Me.lblOdDat.TabIndex = 62
        Me.lblOdDat.Text = "lblOdDat"
        '
        'cboOdDat
        '
        Me.cboOdDat.EditValue = Nothing
        Me.cboOdDat.Location = New System.Drawing.Point(79, 12)
        Me.cboOdDat.Name = "cboOdDat"
        Me.cboOdDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOdDat.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.cboOdDat.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.cboOdDat.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.[Default]
        Me.cboOdDat.Size = New System.Drawing.Size(111, 20)
        Me.cboOdDat.TabIndex = 63
        '
        'cboDoDat
        '
        Me.cboDoDat.EditValue = Nothing
        Me.cboDoDat.Location = New System.Drawing.Point(283, 12)
        Me.cboDoDat.Name = "cboDoDat"
        Me.cboDoDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDoDat.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.cboDoDat.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.cboDoDat.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.[Default]
        Me.cboDoDat.Size = New System.Drawing.Size(110, 20)
        Me.cboDoDat.TabIndex = 64
        '
        'lblDoDat
        '
        Me.lblDoDat.Location = New System.Drawing.Point(226, 15)
        Me.lblDoDat.Name = "lblDoDat"
        Me.lblDoDat.Size = New System.Drawing.Size(40, 13)
        Me.lblDoDat.TabIndex = 65
        Me.lblDoDat.Text = "lblDoDat"
        '
        'GCRates
        '
        Me.GCRates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCRates.Location = New System.Drawing.Point(3, 354)
        Me.GCRates.MainView = Me.GView
        Me.GCRates.Name = "GCRates"
        Me.GCRates.Size = New System.Drawing.Size(378, 127)
        Me.GCRates.TabIndex = 66
        Me.GCRates.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_RAT_ID, Me.col_RAT_SIFRA, Me.col_ART_NAZIV, Me.col_SKC_CIJENASA})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCRates
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'col_RAT_ID
        '
        Me.col_RAT_ID.Caption = "id"
        Me.col_RAT_ID.FieldName = "RAT_ID"
        Me.col_RAT_ID.Name = "col_RAT_ID"
        Me.col_RAT_ID.OptionsColumn.AllowEdit = False
        Me.col_RAT_ID.OptionsColumn.AllowFocus = False
        Me.col_RAT_ID.OptionsColumn.FixedWidth = True
        Me.col_RAT_ID.Width = 81
        '
        'col_RAT_SIFRA
        '
        Me.col_RAT_SIFRA.Caption = "sifra"
        Me.col_RAT_SIFRA.FieldName = "RAT_SIFRA"
        Me.col_RAT_SIFRA.Name = "col_RAT_SIFRA"
        Me.col_RAT_SIFRA.OptionsColumn.AllowEdit = False
        Me.col_RAT_SIFRA.OptionsColumn.AllowFocus = False
        Me.col_RAT_SIFRA.Visible = True
        Me.col_RAT_SIFRA.VisibleIndex = 0
        Me.col_RAT_SIFRA.Width = 60
        '
        'col_ART_NAZIV
        '
        Me.col_ART_NAZIV.Caption = "naziv"
        Me.col_ART_NAZIV.FieldName = "ART_NAZIV"
        Me.col_ART_NAZIV.Name = "col_ART_NAZIV"
        Me.col_ART_NAZIV.OptionsColumn.AllowEdit = False
        Me.col_ART_NAZIV.OptionsColumn.AllowFocus = False
        Me.col_ART_NAZIV.Visible = True
        Me.col_ART_NAZIV.VisibleIndex = 1
        Me.col_ART_NAZIV.Width = 200
        '
        'col_SKC_CIJENASA
        '
        Me.col_SKC_CIJENASA.Caption = "cijena"
        Me.col_SKC_CIJENASA.DisplayFormat.FormatString = "n2"
        Me.col_SKC_CIJENASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.col_SKC_CIJENASA.FieldName = "SKC_CIJENASA"
        Me.col_SKC_CIJENASA.Name = "col_SKC_CIJENASA"
        Me.col_SKC_CIJENASA.OptionsColumn.AllowEdit = False
        Me.col_SKC_CIJENASA.OptionsColumn.AllowFocus = False
        Me.col_SKC_CIJENASA.Visible = True
        Me.col_SKC_CIJENASA.VisibleIndex = 2
        Me.col_SKC_CIJENASA.Width = 117
        '
        'PG
        '
        Me.TLO.SetColumnSpan(Me.PG, 2)
        Me.PG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PG.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.f_Godina, Me.f_MjesecOpsino, Me.f_DanBroj, Me.f_DanOpisno, Me.f_Broj, Me.f_Tip, Me.f_Kategorija, Me.f_HC, Me.f_MT, Me.f_Brojac})
        Me.PG.Location = New System.Drawing.Point(3, 3)
        Me.PG.Name = "PG"
        Me.PG.OptionsCustomization.AllowFilter = False
        Me.PG.OptionsSelection.MultiSelect = False
        Me.PG.OptionsView.ShowColumnHeaders = False
        Me.PG.OptionsView.ShowDataHeaders = False
        Me.PG.OptionsView.ShowFilterHeaders = False
        Me.PG.OptionsView.ShowRowGrandTotalHeader = False
        Me.PG.Size = New System.Drawing.Size(762, 345)
        Me.PG.TabIndex = 67
        '
        'f_Godina
        '
        Me.f_Godina.Appearance.Cell.Options.UseTextOptions = True
        Me.f_Godina.Appearance.Cell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.f_Godina.Appearance.Header.Options.UseTextOptions = True
        Me.f_Godina.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.f_Godina.Appearance.Value.Options.UseTextOptions = True
        Me.f_Godina.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.f_Godina.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.f_Godina.AreaIndex = 0
        Me.f_Godina.Caption = "god"
        Me.f_Godina.FieldName = "Godina"
        Me.f_Godina.Name = "f_Godina"
        Me.f_Godina.Options.AllowEdit = False
        Me.f_Godina.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.f_Godina.Tag = "0"
        Me.f_Godina.Width = 43
        '
        'f_MjesecOpsino
        '
        Me.f_MjesecOpsino.Appearance.Value.Options.UseTextOptions = True
        Me.f_MjesecOpsino.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.f_MjesecOpsino.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.f_MjesecOpsino.AreaIndex = 1
        Me.f_MjesecOpsino.Caption = "mjesec opsino"
        Me.f_MjesecOpsino.FieldName = "MjesecOpisno"
        Me.f_MjesecOpsino.Name = "f_MjesecOpsino"
        Me.f_MjesecOpsino.Options.AllowEdit = False
        Me.f_MjesecOpsino.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.f_MjesecOpsino.Width = 43
        '
        'f_DanBroj
        '
        Me.f_DanBroj.Appearance.Value.Options.UseTextOptions = True
        Me.f_DanBroj.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.f_DanBroj.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.f_DanBroj.AreaIndex = 2
        Me.f_DanBroj.Caption = "dan broj"
        Me.f_DanBroj.FieldName = "DanBroj"
        Me.f_DanBroj.Name = "f_DanBroj"
        Me.f_DanBroj.Options.AllowEdit = False
        Me.f_DanBroj.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.f_DanBroj.Width = 43
        '
        'f_DanOpisno
        '
        Me.f_DanOpisno.Appearance.Value.Options.UseTextOptions = True
        Me.f_DanOpisno.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.f_DanOpisno.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.f_DanOpisno.AreaIndex = 3
        Me.f_DanOpisno.Caption = "dan oisno"
        Me.f_DanOpisno.FieldName = "DanOpisno"
        Me.f_DanOpisno.Name = "f_DanOpisno"
        Me.f_DanOpisno.Options.AllowEdit = False
        Me.f_DanOpisno.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.f_DanOpisno.Width = 43
        '
        'f_Broj
        '
        Me.f_Broj.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.f_Broj.AreaIndex = 0
        Me.f_Broj.Caption = "broj sobe"
        Me.f_Broj.FieldName = "Broj"
        Me.f_Broj.Name = "f_Broj"
        Me.f_Broj.Options.AllowEdit = False
        Me.f_Broj.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.f_Broj.Options.ReadOnly = True
        Me.f_Broj.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Count
        Me.f_Broj.Width = 55
        '
        'f_Tip
        '
        Me.f_Tip.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.f_Tip.AreaIndex = 1
        Me.f_Tip.Caption = "tip"
        Me.f_Tip.FieldName = "Tip"
        Me.f_Tip.Name = "f_Tip"
        Me.f_Tip.Options.AllowEdit = False
        Me.f_Tip.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.f_Tip.Options.ReadOnly = True
        Me.f_Tip.Options.ShowTotals = False
        Me.f_Tip.Width = 55
        '
        'f_Kategorija
        '
        Me.f_Kategorija.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.f_Kategorija.AreaIndex = 2
        Me.f_Kategorija.Caption = "kategorija"
        Me.f_Kategorija.FieldName = "Kategorija"
        Me.f_Kategorija.Name = "f_Kategorija"
        Me.f_Kategorija.Options.AllowEdit = False
        Me.f_Kategorija.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.f_Kategorija.Options.ReadOnly = True
        Me.f_Kategorija.Options.ShowTotals = False
        Me.f_Kategorija.Width = 55
        '
        'f_HC
        '
        Me.f_HC.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.f_HC.AreaIndex = 3
        Me.f_HC.Caption = "hc"
        Me.f_HC.FieldName = "HC"
        Me.f_HC.Name = "f_HC"
        Me.f_HC.Options.AllowEdit = False
        Me.f_HC.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.f_HC.Options.ReadOnly = True
        Me.f_HC.Options.ShowTotals = False
        Me.f_HC.Options.ShowValues = False
        Me.f_HC.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.f_HC.Width = 30
        '
        'f_MT
        '
        Me.f_MT.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.f_MT.AreaIndex = 4
        Me.f_MT.Caption = "mt"
        Me.f_MT.FieldName = "MT"
        Me.f_MT.Name = "f_MT"
        Me.f_MT.Options.AllowEdit = False
        Me.f_MT.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.f_MT.Options.ReadOnly = True
        Me.f_MT.Options.ShowTotals = False
        Me.f_MT.Options.ShowValues = False
        Me.f_MT.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        Me.f_MT.Width = 30
        '
        'f_Brojac
        '
        Me.f_Brojac.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.f_Brojac.AreaIndex = 0
        Me.f_Brojac.Caption = "brojac"
        Me.f_Brojac.FieldName = "Brojac"
        Me.f_Brojac.Name = "f_Brojac"
        Me.f_Brojac.Options.AllowEdit = False
        Me.f_Brojac.Options.ReadOnly = True
        Me.f_Brojac.Tag = "0"
        Me.f_Brojac.Width = 55
        '
        'TLO
        '
        Me.TLO.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLO.ColumnCount = 2
        Me.TLO.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLO.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLO.Controls.Add(Me.GCStruktura, 1, 1)
        Me.TLO.Controls.Add(Me.PG, 0, 0)
        Me.TLO.Controls.Add(Me.GCRates, 0, 1)
        Me.TLO.Location = New System.Drawing.Point(12, 38)
        Me.TLO.Name = "TLO"
        Me.TLO.RowCount = 2
        Me.TLO.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 72.72727!))
        Me.TLO.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 27.27273!))
        Me.TLO.Size = New System.Drawing.Size(768, 484)
        Me.TLO.TabIndex = 68
        '
        'GCStruktura
        '
        Me.GCStruktura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCStruktura.Location = New System.Drawing.Point(387, 354)
        Me.GCStruktura.MainView = Me.GridView1
        Me.GCStruktura.Name = "GCStruktura"
        Me.GCStruktura.Size = New System.Drawing.Size(378, 127)
        Me.GCStruktura.TabIndex = 68
        Me.GCStruktura.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_Artikal2, Me.col_Naziv2, Me.col_Freq, Me.col_UCijeni, Me.col_KOL})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GCStruktura
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreAppearance = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'col_Artikal2
        '
        Me.col_Artikal2.Caption = "sifra"
        Me.col_Artikal2.FieldName = "COM_ARTIKAL2"
        Me.col_Artikal2.Name = "col_Artikal2"
        Me.col_Artikal2.OptionsColumn.AllowEdit = False
        Me.col_Artikal2.OptionsColumn.AllowFocus = False
        Me.col_Artikal2.Visible = True
        Me.col_Artikal2.VisibleIndex = 0
        Me.col_Artikal2.Width = 60
        '
        'col_Naziv2
        '
        Me.col_Naziv2.Caption = "naziv"
        Me.col_Naziv2.FieldName = "ART_NAZIV"
        Me.col_Naziv2.Name = "col_Naziv2"
        Me.col_Naziv2.OptionsColumn.AllowEdit = False
        Me.col_Naziv2.OptionsColumn.AllowFocus = False
        Me.col_Naziv2.Visible = True
        Me.col_Naziv2.VisibleIndex = 1
        Me.col_Naziv2.Width = 200
        '
        'col_Freq
        '
        Me.col_Freq.Caption = "freq"
        Me.col_Freq.FieldName = "COM_FREQ"
        Me.col_Freq.Name = "col_Freq"
        Me.col_Freq.OptionsColumn.AllowEdit = False
        Me.col_Freq.OptionsColumn.AllowFocus = False
        Me.col_Freq.Visible = True
        Me.col_Freq.VisibleIndex = 2
        '
        'col_UCijeni
        '
        Me.col_UCijeni.Caption = "ucjeni"
        Me.col_UCijeni.FieldName = "COM_UCIJENI"
        Me.col_UCijeni.Name = "col_UCijeni"
        Me.col_UCijeni.OptionsColumn.AllowEdit = False
        Me.col_UCijeni.OptionsColumn.AllowFocus = False
        Me.col_UCijeni.Visible = True
        Me.col_UCijeni.VisibleIndex = 3
        '
        'col_KOL
        '
        Me.col_KOL.Caption = "kol"
        Me.col_KOL.DisplayFormat.FormatString = "N2"
        Me.col_KOL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.col_KOL.FieldName = "COM_KOL"
        Me.col_KOL.Name = "col_KOL"
        Me.col_KOL.OptionsColumn.AllowEdit = False
        Me.col_KOL.OptionsColumn.AllowFocus = False
        Me.col_KOL.Visible = True
        Me.col_KOL.VisibleIndex = 4
        '
        'ceSobe
        '
        Me.ceSobe.Location = New System.Drawing.Point(397, 12)
        Me.ceSobe.Name = "ceSobe"
        Me.ceSobe.Properties.Caption = "ceSobe"
        Me.ceSobe.Size = New System.Drawing.Size(103, 19)
        Me.ceSobe.TabIndex = 69
        '
        'seKol
        '
        Me.seKol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.seKol.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seKol.Location = New System.Drawing.Point(130, 9)
        Me.seKol.Name = "seKol"
        Me.seKol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.seKol.Properties.IsFloatValue = False
        Me.seKol.Properties.Mask.EditMask = "N00"
        Me.seKol.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.seKol.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seKol.Size = New System.Drawing.Size(60, 20)
        Me.seKol.TabIndex = 70
        '
        'lblKol
        '
        Me.lblKol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKol.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblKol.Location = New System.Drawing.Point(17, 10)
        Me.lblKol.Name = "lblKol"
        Me.lblKol.Size = New System.Drawing.Size(107, 17)
        Me.lblKol.TabIndex = 71
        Me.lblKol.Text = "lblKol"
        '
        'ceOverBooking
        '
        Me.ceOverBooking.Location = New System.Drawing.Point(475, 12)
        Me.ceOverBooking.Name = "ceOverBooking"
        Me.ceOverBooking.Properties.Caption = "ceOverBooking"
        Me.ceOverBooking.Size = New System.Drawing.Size(101, 19)
        Me.ceOverBooking.TabIndex = 72
        '
        'gcKol
        '
        Me.gcKol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcKol.Controls.Add(Me.lblKol)
        Me.gcKol.Controls.Add(Me.seKol)
        Me.gcKol.Location = New System.Drawing.Point(372, 525)
        Me.gcKol.Name = "gcKol"
        Me.gcKol.ShowCaption = False
        Me.gcKol.Size = New System.Drawing.Size(204, 35)
        Me.gcKol.TabIndex = 73
        Me.gcKol.Text = "GroupControl1"
        Me.gcKol.Visible = False
        '
        'ceSve
        '
        Me.ceSve.Location = New System.Drawing.Point(577, 12)
        Me.ceSve.Name = "ceSve"
        Me.ceSve.Properties.Caption = "ceSve"
        Me.ceSve.Size = New System.Drawing.Size(77, 19)
        Me.ceSve.TabIndex = 74
        '
        'imlHotelStatusi
        '
        Me.imlHotelStatusi.ImageStream = CType(resources.GetObject("imlHotelStatusi.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlHotelStatusi.TransparentColor = System.Drawing.Color.Transparent
        Me.imlHotelStatusi.Images.SetKeyName(0, "Crna transparentna2.png")
        Me.imlHotelStatusi.Images.SetKeyName(1, "bed01.png")
        Me.imlHotelStatusi.Images.SetKeyName(2, "bed02.png")
        Me.imlHotelStatusi.Images.SetKeyName(3, "bed03.png")
        Me.imlHotelStatusi.Images.SetKeyName(4, "bed04.png")
        Me.imlHotelStatusi.Images.SetKeyName(5, "Crna transparentna2.png")
        Me.imlHotelStatusi.Images.SetKeyName(6, "rrr01A.png")
        Me.imlHotelStatusi.Images.SetKeyName(7, "rrr02A.png")
        Me.imlHotelStatusi.Images.SetKeyName(8, "rrr03.png")
        Me.imlHotelStatusi.Images.SetKeyName(9, "rrr04.png")
        Me.imlHotelStatusi.Images.SetKeyName(10, "Crna transparentna2.png")
        Me.imlHotelStatusi.Images.SetKeyName(11, "mailnew2.png")
        Me.imlHotelStatusi.Images.SetKeyName(12, "mailnew1.png")
        Me.imlHotelStatusi.Images.SetKeyName(13, "phone4.png")
        '
        'ceBoravci
        '
        Me.ceBoravci.Location = New System.Drawing.Point(660, 12)
        Me.ceBoravci.Name = "ceBoravci"
        Me.ceBoravci.Properties.Caption = "ceBoravci"
        Me.ceBoravci.Size = New System.Drawing.Size(77, 19)
        Me.ceBoravci.TabIndex = 75
        '
        'cmdPrint
        '
        Me.cmdPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.Appearance.Options.UseTextOptions = True
        Me.cmdPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdPrint.Location = New System.Drawing.Point(15, 528)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(96, 32)
        Me.cmdPrint.TabIndex = 76
        Me.cmdPrint.Text = "Print"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Primjer Soft"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.PG
        Me.PrintableComponentLink1.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink1.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'cmdInfo
        '
        Me.cmdInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdInfo.Appearance.Options.UseTextOptions = True
        Me.cmdInfo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdInfo.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdInfo.Location = New System.Drawing.Point(117, 528)
        Me.cmdInfo.Name = "cmdInfo"
        Me.cmdInfo.Size = New System.Drawing.Size(96, 32)
        Me.cmdInfo.TabIndex = 77
        Me.cmdInfo.Text = "Info"
        '
        'cmdCSV
        '
        Me.cmdCSV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCSV.Appearance.Options.UseTextOptions = True
        Me.cmdCSV.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdCSV.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCSV.Location = New System.Drawing.Point(219, 528)
        Me.cmdCSV.Name = "cmdCSV"
        Me.cmdCSV.Size = New System.Drawing.Size(96, 32)
        Me.cmdCSV.TabIndex = 78
        Me.cmdCSV.Text = "CSV"
        '
        'ResourcesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.cmdCSV)
        Me.Controls.Add(Me.cmdInfo)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.ceBoravci)
        Me.Controls.Add(Me.ceSve)
        Me.Controls.Add(Me.gcKol)
        Me.Controls.Add(Me.ceOverBooking)
        Me.Controls.Add(Me.ceSobe)
        Me.Controls.Add(Me.TLO)
        Me.Controls.Add(Me.lblDoDat)
        Me.Controls.Add(Me.cboDoDat)
        Me.Controls.Add(Me.cboOdDat)
        Me.Controls.Add(Me.lblOdDat)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnTransfer)
        Me.Controls.Add(Me.btnClose)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "ResourcesForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ResourcesForm"
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOdDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOdDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDoDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDoDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCRates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TLO.ResumeLayout(False)
        CType(Me.GCStruktura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSobe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seKol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOverBooking.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcKol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcKol.ResumeLayout(False)
        CType(Me.ceSve.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBoravci.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintableComponentLink1.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnTransfer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblOdDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboOdDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboDoDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCRates As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_RAT_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_RAT_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_SKC_CIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PG As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents TLO As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents f_Broj As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents f_Tip As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents f_Kategorija As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents f_Brojac As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents ceSobe As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents f_Godina As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents f_DanOpisno As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents f_MjesecOpsino As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents f_DanBroj As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents GCStruktura As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_Artikal2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Naziv2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Freq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_UCijeni As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_KOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents f_HC As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents f_MT As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents seKol As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblKol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceOverBooking As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gcKol As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ceSve As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents imlHotelStatusi As System.Windows.Forms.ImageList
    Friend WithEvents ceBoravci As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmdPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents cmdInfo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCSV As DevExpress.XtraEditors.SimpleButton
End Class
