Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RealAutoFakture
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RealAutoFakture))
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.GCObjekti = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Naziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Skladiste = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblGodina = New DevExpress.XtraEditors.LabelControl()
        Me.seGodina = New DevExpress.XtraEditors.SpinEdit()
        Me.seMjesec = New DevExpress.XtraEditors.SpinEdit()
        Me.lblMjesec = New DevExpress.XtraEditors.LabelControl()
        Me.PNLTip = New DevExpress.XtraEditors.PanelControl()
        Me.ceOther = New DevExpress.XtraEditors.CheckEdit()
        Me.ceOil = New DevExpress.XtraEditors.CheckEdit()
        Me.ceCooling = New DevExpress.XtraEditors.CheckEdit()
        Me.ceHeating = New DevExpress.XtraEditors.CheckEdit()
        Me.ceHotWater = New DevExpress.XtraEditors.CheckEdit()
        Me.ceGas = New DevExpress.XtraEditors.CheckEdit()
        Me.ceWater = New DevExpress.XtraEditors.CheckEdit()
        Me.ceElectricity = New DevExpress.XtraEditors.CheckEdit()
        Me.ceCommonArea = New DevExpress.XtraEditors.CheckEdit()
        Me.ceIncomeRent = New DevExpress.XtraEditors.CheckEdit()
        Me.ceRent = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.ceIPPrethodniMjesec = New DevExpress.XtraEditors.CheckEdit()
        Me.cmdPreView = New DevExpress.XtraEditors.SimpleButton()
        Me.ceAll = New DevExpress.XtraEditors.CheckEdit()
        Me.GCFakture = New DevExpress.XtraGrid.GridControl()
        Me.GVFakture = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_Partner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Sifra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Izlaz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_VPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_MPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DodatniOpis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ObrJed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Napomena = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Ugovorid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Porez = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_pos_printorder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_IzlazPorezV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCObjekti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PNLTip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNLTip.SuspendLayout()
        CType(Me.ceOther.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCooling.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceHeating.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceHotWater.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceGas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceWater.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceElectricity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCommonArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIncomeRent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceRent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ceIPPrethodniMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCFakture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVFakture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 618)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnKreiraj
        '
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Location = New System.Drawing.Point(856, 618)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(96, 32)
        Me.btnKreiraj.TabIndex = 4
        Me.btnKreiraj.Text = "kreiraj"
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(20, 60)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 71
        Me.lblDatum.Text = "lblDatum"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(119, 57)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MaxLength = 100
        Me.deDatum.Size = New System.Drawing.Size(109, 20)
        Me.deDatum.TabIndex = 3
        '
        'GCObjekti
        '
        Me.GCObjekti.Location = New System.Drawing.Point(12, 12)
        Me.GCObjekti.MainView = Me.GridView1
        Me.GCObjekti.Name = "GCObjekti"
        Me.GCObjekti.Size = New System.Drawing.Size(448, 108)
        Me.GCObjekti.TabIndex = 72
        Me.GCObjekti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_ID, Me.col_Naziv, Me.col_Skladiste})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GCObjekti
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreAppearance = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'col_ID
        '
        Me.col_ID.Caption = "id"
        Me.col_ID.FieldName = "OB_ID"
        Me.col_ID.Name = "col_ID"
        Me.col_ID.OptionsColumn.AllowEdit = False
        Me.col_ID.OptionsColumn.AllowFocus = False
        Me.col_ID.OptionsColumn.FixedWidth = True
        Me.col_ID.Visible = True
        Me.col_ID.VisibleIndex = 0
        Me.col_ID.Width = 40
        '
        'col_Naziv
        '
        Me.col_Naziv.Caption = "naziv"
        Me.col_Naziv.FieldName = "OB_NAZIV"
        Me.col_Naziv.Name = "col_Naziv"
        Me.col_Naziv.OptionsColumn.AllowEdit = False
        Me.col_Naziv.OptionsColumn.AllowFocus = False
        Me.col_Naziv.Visible = True
        Me.col_Naziv.VisibleIndex = 1
        Me.col_Naziv.Width = 279
        '
        'col_Skladiste
        '
        Me.col_Skladiste.Caption = "konto"
        Me.col_Skladiste.FieldName = "OB_SKLADISTE"
        Me.col_Skladiste.Name = "col_Skladiste"
        Me.col_Skladiste.OptionsColumn.AllowEdit = False
        Me.col_Skladiste.OptionsColumn.AllowFocus = False
        Me.col_Skladiste.Visible = True
        Me.col_Skladiste.VisibleIndex = 2
        Me.col_Skladiste.Width = 125
        '
        'lblGodina
        '
        Me.lblGodina.Location = New System.Drawing.Point(20, 34)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(43, 13)
        Me.lblGodina.TabIndex = 67
        Me.lblGodina.Text = "lblGodina"
        '
        'seGodina
        '
        Me.seGodina.EditValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.seGodina.EnterMoveNextControl = True
        Me.seGodina.Location = New System.Drawing.Point(119, 31)
        Me.seGodina.Name = "seGodina"
        Me.seGodina.Properties.Appearance.Options.UseTextOptions = True
        Me.seGodina.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.seGodina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.seGodina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.seGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seGodina.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.seGodina.Properties.IsFloatValue = False
        Me.seGodina.Properties.Mask.EditMask = "N00"
        Me.seGodina.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.seGodina.Properties.MaxLength = 8
        Me.seGodina.Properties.MaxValue = New Decimal(New Integer() {2099, 0, 0, 0})
        Me.seGodina.Properties.MinValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.seGodina.Size = New System.Drawing.Size(109, 20)
        Me.seGodina.TabIndex = 2
        '
        'seMjesec
        '
        Me.seMjesec.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seMjesec.EnterMoveNextControl = True
        Me.seMjesec.Location = New System.Drawing.Point(119, 5)
        Me.seMjesec.Name = "seMjesec"
        Me.seMjesec.Properties.Appearance.Options.UseTextOptions = True
        Me.seMjesec.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.seMjesec.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.seMjesec.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.seMjesec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seMjesec.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.seMjesec.Properties.IsFloatValue = False
        Me.seMjesec.Properties.Mask.EditMask = "N00"
        Me.seMjesec.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.seMjesec.Properties.MaxLength = 8
        Me.seMjesec.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.seMjesec.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seMjesec.Size = New System.Drawing.Size(109, 20)
        Me.seMjesec.TabIndex = 1
        '
        'lblMjesec
        '
        Me.lblMjesec.Location = New System.Drawing.Point(20, 8)
        Me.lblMjesec.Name = "lblMjesec"
        Me.lblMjesec.Size = New System.Drawing.Size(43, 13)
        Me.lblMjesec.TabIndex = 65
        Me.lblMjesec.Text = "lblMjesec"
        '
        'PNLTip
        '
        Me.PNLTip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PNLTip.Controls.Add(Me.ceOther)
        Me.PNLTip.Controls.Add(Me.ceOil)
        Me.PNLTip.Controls.Add(Me.ceCooling)
        Me.PNLTip.Controls.Add(Me.ceHeating)
        Me.PNLTip.Controls.Add(Me.ceHotWater)
        Me.PNLTip.Controls.Add(Me.ceGas)
        Me.PNLTip.Controls.Add(Me.ceWater)
        Me.PNLTip.Controls.Add(Me.ceElectricity)
        Me.PNLTip.Controls.Add(Me.ceCommonArea)
        Me.PNLTip.Controls.Add(Me.ceIncomeRent)
        Me.PNLTip.Controls.Add(Me.ceRent)
        Me.PNLTip.Location = New System.Drawing.Point(12, 138)
        Me.PNLTip.Name = "PNLTip"
        Me.PNLTip.Size = New System.Drawing.Size(940, 56)
        Me.PNLTip.TabIndex = 73
        '
        'ceOther
        '
        Me.ceOther.Location = New System.Drawing.Point(660, 7)
        Me.ceOther.Name = "ceOther"
        Me.ceOther.Properties.Caption = "ceOther"
        Me.ceOther.Size = New System.Drawing.Size(135, 20)
        Me.ceOther.TabIndex = 84
        Me.ceOther.Tag = "OS"
        '
        'ceOil
        '
        Me.ceOil.Location = New System.Drawing.Point(488, 32)
        Me.ceOil.Name = "ceOil"
        Me.ceOil.Properties.Caption = "ceOil"
        Me.ceOil.Size = New System.Drawing.Size(100, 20)
        Me.ceOil.TabIndex = 83
        Me.ceOil.Tag = "OI"
        '
        'ceCooling
        '
        Me.ceCooling.Location = New System.Drawing.Point(382, 32)
        Me.ceCooling.Name = "ceCooling"
        Me.ceCooling.Properties.Caption = "ceCooling"
        Me.ceCooling.Size = New System.Drawing.Size(100, 20)
        Me.ceCooling.TabIndex = 82
        Me.ceCooling.Tag = "CL"
        '
        'ceHeating
        '
        Me.ceHeating.Location = New System.Drawing.Point(243, 32)
        Me.ceHeating.Name = "ceHeating"
        Me.ceHeating.Properties.Caption = "ceHeating"
        Me.ceHeating.Size = New System.Drawing.Size(133, 20)
        Me.ceHeating.TabIndex = 81
        Me.ceHeating.Tag = "HT"
        '
        'ceHotWater
        '
        Me.ceHotWater.Location = New System.Drawing.Point(120, 32)
        Me.ceHotWater.Name = "ceHotWater"
        Me.ceHotWater.Properties.Caption = "ceHotWater"
        Me.ceHotWater.Size = New System.Drawing.Size(117, 20)
        Me.ceHotWater.TabIndex = 80
        Me.ceHotWater.Tag = "HW"
        '
        'ceGas
        '
        Me.ceGas.Location = New System.Drawing.Point(31, 32)
        Me.ceGas.Name = "ceGas"
        Me.ceGas.Properties.Caption = "ceGas"
        Me.ceGas.Size = New System.Drawing.Size(83, 20)
        Me.ceGas.TabIndex = 79
        Me.ceGas.Tag = "GS"
        '
        'ceWater
        '
        Me.ceWater.Location = New System.Drawing.Point(488, 7)
        Me.ceWater.Name = "ceWater"
        Me.ceWater.Properties.Caption = "ceWater"
        Me.ceWater.Size = New System.Drawing.Size(100, 20)
        Me.ceWater.TabIndex = 78
        Me.ceWater.Tag = "WT"
        '
        'ceElectricity
        '
        Me.ceElectricity.Location = New System.Drawing.Point(382, 7)
        Me.ceElectricity.Name = "ceElectricity"
        Me.ceElectricity.Properties.Caption = "ceElectricity"
        Me.ceElectricity.Size = New System.Drawing.Size(100, 20)
        Me.ceElectricity.TabIndex = 77
        Me.ceElectricity.Tag = "EL"
        '
        'ceCommonArea
        '
        Me.ceCommonArea.Location = New System.Drawing.Point(243, 7)
        Me.ceCommonArea.Name = "ceCommonArea"
        Me.ceCommonArea.Properties.Caption = "ceCommonArea"
        Me.ceCommonArea.Size = New System.Drawing.Size(133, 20)
        Me.ceCommonArea.TabIndex = 76
        Me.ceCommonArea.Tag = "CA"
        '
        'ceIncomeRent
        '
        Me.ceIncomeRent.Location = New System.Drawing.Point(120, 7)
        Me.ceIncomeRent.Name = "ceIncomeRent"
        Me.ceIncomeRent.Properties.Caption = "ceIncomeRent"
        Me.ceIncomeRent.Size = New System.Drawing.Size(117, 20)
        Me.ceIncomeRent.TabIndex = 75
        Me.ceIncomeRent.Tag = "IR"
        '
        'ceRent
        '
        Me.ceRent.Location = New System.Drawing.Point(31, 7)
        Me.ceRent.Name = "ceRent"
        Me.ceRent.Properties.Caption = "ceRent"
        Me.ceRent.Size = New System.Drawing.Size(83, 20)
        Me.ceRent.TabIndex = 74
        Me.ceRent.Tag = "RT"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.ceIPPrethodniMjesec)
        Me.PanelControl2.Controls.Add(Me.cmdPreView)
        Me.PanelControl2.Controls.Add(Me.seMjesec)
        Me.PanelControl2.Controls.Add(Me.lblMjesec)
        Me.PanelControl2.Controls.Add(Me.seGodina)
        Me.PanelControl2.Controls.Add(Me.lblDatum)
        Me.PanelControl2.Controls.Add(Me.lblGodina)
        Me.PanelControl2.Controls.Add(Me.deDatum)
        Me.PanelControl2.Location = New System.Drawing.Point(466, 12)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(386, 108)
        Me.PanelControl2.TabIndex = 74
        '
        'ceIPPrethodniMjesec
        '
        Me.ceIPPrethodniMjesec.Location = New System.Drawing.Point(12, 82)
        Me.ceIPPrethodniMjesec.Name = "ceIPPrethodniMjesec"
        Me.ceIPPrethodniMjesec.Properties.Caption = "ceIPPrethodniMjesec"
        Me.ceIPPrethodniMjesec.Size = New System.Drawing.Size(350, 20)
        Me.ceIPPrethodniMjesec.TabIndex = 85
        Me.ceIPPrethodniMjesec.Tag = "OS"
        '
        'cmdPreView
        '
        Me.cmdPreView.Location = New System.Drawing.Point(255, 8)
        Me.cmdPreView.Name = "cmdPreView"
        Me.cmdPreView.Size = New System.Drawing.Size(107, 65)
        Me.cmdPreView.TabIndex = 76
        Me.cmdPreView.Text = "preview"
        '
        'ceAll
        '
        Me.ceAll.Location = New System.Drawing.Point(17, 126)
        Me.ceAll.Name = "ceAll"
        Me.ceAll.Properties.Caption = "ceAll"
        Me.ceAll.Size = New System.Drawing.Size(57, 20)
        Me.ceAll.TabIndex = 75
        Me.ceAll.Tag = "AL"
        '
        'GCFakture
        '
        Me.GCFakture.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCFakture.Location = New System.Drawing.Point(12, 200)
        Me.GCFakture.MainView = Me.GVFakture
        Me.GCFakture.Name = "GCFakture"
        Me.GCFakture.Size = New System.Drawing.Size(940, 412)
        Me.GCFakture.TabIndex = 76
        Me.GCFakture.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVFakture})
        '
        'GVFakture
        '
        Me.GVFakture.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_Partner, Me.col_Sifra, Me.col_Izlaz, Me.col_VPC, Me.col_MPC, Me.col_VPV, Me.col_MPV, Me.col_DodatniOpis, Me.col_ObrJed, Me.col_Napomena, Me.col_Ugovorid, Me.col_Porez, Me.col_pos_printorder, Me.col_IzlazPorezV})
        Me.GVFakture.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVFakture.GridControl = Me.GCFakture
        Me.GVFakture.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZVPV", Me.col_VPV, "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0})), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", Me.col_MPV, "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.GVFakture.Name = "GVFakture"
        Me.GVFakture.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVFakture.OptionsNavigation.UseTabKey = False
        Me.GVFakture.OptionsView.ShowAutoFilterRow = True
        Me.GVFakture.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVFakture.OptionsView.ShowFooter = True
        Me.GVFakture.OptionsView.ShowIndicator = False
        '
        'col_Partner
        '
        Me.col_Partner.Caption = "partner"
        Me.col_Partner.FieldName = "RMZ_PARTNER"
        Me.col_Partner.Name = "col_Partner"
        Me.col_Partner.OptionsColumn.AllowEdit = False
        Me.col_Partner.OptionsColumn.AllowFocus = False
        Me.col_Partner.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Partner.Visible = True
        Me.col_Partner.VisibleIndex = 0
        '
        'col_Sifra
        '
        Me.col_Sifra.Caption = "sifra"
        Me.col_Sifra.FieldName = "RMS_SIFRA"
        Me.col_Sifra.Name = "col_Sifra"
        Me.col_Sifra.OptionsColumn.AllowEdit = False
        Me.col_Sifra.OptionsColumn.AllowFocus = False
        Me.col_Sifra.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Sifra.Visible = True
        Me.col_Sifra.VisibleIndex = 1
        '
        'col_Izlaz
        '
        Me.col_Izlaz.AppearanceCell.Options.UseTextOptions = True
        Me.col_Izlaz.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_Izlaz.AppearanceHeader.Options.UseTextOptions = True
        Me.col_Izlaz.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_Izlaz.Caption = "izlaz"
        Me.col_Izlaz.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_Izlaz.FieldName = "RMS_IZLAZ"
        Me.col_Izlaz.Name = "col_Izlaz"
        Me.col_Izlaz.OptionsColumn.AllowEdit = False
        Me.col_Izlaz.OptionsColumn.AllowFocus = False
        Me.col_Izlaz.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Izlaz.Visible = True
        Me.col_Izlaz.VisibleIndex = 2
        '
        'col_VPC
        '
        Me.col_VPC.AppearanceCell.Options.UseTextOptions = True
        Me.col_VPC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.col_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_VPC.Caption = "vpc"
        Me.col_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_VPC.FieldName = "RMS_VPC"
        Me.col_VPC.Name = "col_VPC"
        Me.col_VPC.OptionsColumn.AllowEdit = False
        Me.col_VPC.OptionsColumn.AllowFocus = False
        Me.col_VPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_VPC.Visible = True
        Me.col_VPC.VisibleIndex = 3
        '
        'col_MPC
        '
        Me.col_MPC.AppearanceCell.Options.UseTextOptions = True
        Me.col_MPC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.col_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_MPC.Caption = "mpc"
        Me.col_MPC.DisplayFormat.FormatString = "n2"
        Me.col_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_MPC.FieldName = "RMS_MPC"
        Me.col_MPC.Name = "col_MPC"
        Me.col_MPC.OptionsColumn.AllowEdit = False
        Me.col_MPC.OptionsColumn.AllowFocus = False
        Me.col_MPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_MPC.Visible = True
        Me.col_MPC.VisibleIndex = 4
        '
        'col_VPV
        '
        Me.col_VPV.AppearanceCell.Options.UseTextOptions = True
        Me.col_VPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_VPV.AppearanceHeader.Options.UseTextOptions = True
        Me.col_VPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_VPV.Caption = "vpv"
        Me.col_VPV.DisplayFormat.FormatString = "n2"
        Me.col_VPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_VPV.FieldName = "RMS_IZLAZVPV"
        Me.col_VPV.Name = "col_VPV"
        Me.col_VPV.OptionsColumn.AllowEdit = False
        Me.col_VPV.OptionsColumn.AllowFocus = False
        Me.col_VPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_VPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZVPV", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.col_VPV.Visible = True
        Me.col_VPV.VisibleIndex = 5
        '
        'col_MPV
        '
        Me.col_MPV.AppearanceCell.Options.UseTextOptions = True
        Me.col_MPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_MPV.AppearanceHeader.Options.UseTextOptions = True
        Me.col_MPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col_MPV.Caption = "mpv"
        Me.col_MPV.DisplayFormat.FormatString = "n2"
        Me.col_MPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_MPV.FieldName = "RMS_IZLAZMPV"
        Me.col_MPV.Name = "col_MPV"
        Me.col_MPV.OptionsColumn.AllowEdit = False
        Me.col_MPV.OptionsColumn.AllowFocus = False
        Me.col_MPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_MPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.col_MPV.Visible = True
        Me.col_MPV.VisibleIndex = 6
        '
        'col_DodatniOpis
        '
        Me.col_DodatniOpis.Caption = "dodani opis"
        Me.col_DodatniOpis.FieldName = "RMS_DODATNIOPIS"
        Me.col_DodatniOpis.Name = "col_DodatniOpis"
        Me.col_DodatniOpis.OptionsColumn.AllowEdit = False
        Me.col_DodatniOpis.OptionsColumn.AllowFocus = False
        Me.col_DodatniOpis.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_DodatniOpis.Visible = True
        Me.col_DodatniOpis.VisibleIndex = 7
        '
        'col_ObrJed
        '
        Me.col_ObrJed.Caption = "obrjed"
        Me.col_ObrJed.FieldName = "RMZ_OBRJED"
        Me.col_ObrJed.Name = "col_ObrJed"
        Me.col_ObrJed.OptionsColumn.AllowEdit = False
        Me.col_ObrJed.OptionsColumn.AllowFocus = False
        Me.col_ObrJed.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_Napomena
        '
        Me.col_Napomena.Caption = "napomena"
        Me.col_Napomena.FieldName = "RMZ_NAPOMENA"
        Me.col_Napomena.Name = "col_Napomena"
        Me.col_Napomena.OptionsColumn.AllowEdit = False
        Me.col_Napomena.OptionsColumn.AllowFocus = False
        Me.col_Napomena.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_Ugovorid
        '
        Me.col_Ugovorid.Caption = "ugovorid"
        Me.col_Ugovorid.FieldName = "RMZ_REAL_UGOVORID"
        Me.col_Ugovorid.Name = "col_Ugovorid"
        Me.col_Ugovorid.OptionsColumn.AllowEdit = False
        Me.col_Ugovorid.OptionsColumn.AllowFocus = False
        Me.col_Ugovorid.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_Porez
        '
        Me.col_Porez.Caption = "porez"
        Me.col_Porez.FieldName = "RMS_POREZ"
        Me.col_Porez.Name = "col_Porez"
        Me.col_Porez.OptionsColumn.AllowEdit = False
        Me.col_Porez.OptionsColumn.AllowFocus = False
        Me.col_Porez.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_pos_printorder
        '
        Me.col_pos_printorder.Caption = "posprintorder ppid"
        Me.col_pos_printorder.FieldName = "RMS_POS_PRINTORDER"
        Me.col_pos_printorder.Name = "col_pos_printorder"
        Me.col_pos_printorder.OptionsColumn.AllowEdit = False
        Me.col_pos_printorder.OptionsColumn.AllowFocus = False
        Me.col_pos_printorder.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_IzlazPorezV
        '
        Me.col_IzlazPorezV.Caption = "izlaz porez v"
        Me.col_IzlazPorezV.FieldName = "RMS_IZLAZPOREZV"
        Me.col_IzlazPorezV.Name = "col_IzlazPorezV"
        Me.col_IzlazPorezV.OptionsColumn.AllowEdit = False
        Me.col_IzlazPorezV.OptionsColumn.AllowFocus = False
        Me.col_IzlazPorezV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(872, 34)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 77
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(926, 10)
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
        Me.cboOpcije.Size = New System.Drawing.Size(26, 18)
        Me.cboOpcije.TabIndex = 78
        Me.cboOpcije.TabStop = False
        '
        'RealAutoFakture
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 662)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.GCFakture)
        Me.Controls.Add(Me.ceAll)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PNLTip)
        Me.Controls.Add(Me.GCObjekti)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKreiraj)
        Me.IconOptions.Icon = CType(resources.GetObject("RealAutoFakture.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RealAutoFakture"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RealAutoFakture"
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCObjekti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNLTip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNLTip.ResumeLayout(False)
        CType(Me.ceOther.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCooling.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceHeating.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceHotWater.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceGas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceWater.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceElectricity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCommonArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIncomeRent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceRent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.ceIPPrethodniMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCFakture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVFakture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GCObjekti As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Naziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Skladiste As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblGodina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seGodina As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seMjesec As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblMjesec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PNLTip As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ceRent As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ceAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceElectricity As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceCommonArea As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceIncomeRent As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceOil As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceCooling As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceHeating As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceHotWater As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceGas As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceWater As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmdPreView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCFakture As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVFakture As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ceOther As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents col_Partner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Sifra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Izlaz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_MPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_VPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_MPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_DodatniOpis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents col_ObrJed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Napomena As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Ugovorid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Porez As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_pos_printorder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_IzlazPorezV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceIPPrethodniMjesec As DevExpress.XtraEditors.CheckEdit
End Class
