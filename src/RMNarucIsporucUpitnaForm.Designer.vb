<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMNarucIsporucUpitnaForm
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
        Dim ResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RMNarucIsporucUpitnaForm))
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvrsta_skladista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCGrupe = New DevExpress.XtraGrid.GridControl()
        Me.gViewGrupe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAGP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_KATEGORIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.rgSintAnalitika = New DevExpress.XtraEditors.RadioGroup()
        Me.GCPartneri = New DevExpress.XtraGrid.GridControl()
        Me.GViewPartneri = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCPeriod = New DevExpress.XtraEditors.GroupControl()
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
        Me.CheckLista = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.btnGore = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDole = New DevExpress.XtraEditors.SimpleButton()
        Me.GCGrupiranje = New DevExpress.XtraEditors.GroupControl()
        Me.rgKupciDobavljaci = New DevExpress.XtraEditors.RadioGroup()
        Me.chkSamoSaRazlikama = New DevExpress.XtraEditors.CheckEdit()
        Me.cboJM = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblJM = New DevExpress.XtraEditors.LabelControl()
        Me.chkSamoSNarucenim = New DevExpress.XtraEditors.CheckEdit()
        Me.GCRazlike = New DevExpress.XtraEditors.GroupControl()
        Me.rgRazlike = New DevExpress.XtraEditors.RadioGroup()
        Me.chkSamoKolicine = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gViewGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.rgSintAnalitika.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPeriod.SuspendLayout()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupiranje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCGrupiranje.SuspendLayout()
        CType(Me.rgKupciDobavljaci.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSamoSaRazlikama.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboJM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSamoSNarucenim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCRazlike, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCRazlike.SuspendLayout()
        CType(Me.rgRazlike.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSamoKolicine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(380, 249)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKL_ID, Me.colSKL_NAZIV, Me.colvrsta_skladista})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.FocusLeaveOnTab = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colSKL_ID
        '
        Me.colSKL_ID.FieldName = "SKL_ID"
        Me.colSKL_ID.Name = "colSKL_ID"
        Me.colSKL_ID.OptionsColumn.AllowEdit = False
        Me.colSKL_ID.OptionsColumn.AllowFocus = False
        Me.colSKL_ID.OptionsColumn.FixedWidth = True
        Me.colSKL_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKL_ID.Visible = True
        Me.colSKL_ID.VisibleIndex = 0
        Me.colSKL_ID.Width = 50
        '
        'colSKL_NAZIV
        '
        Me.colSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.colSKL_NAZIV.Name = "colSKL_NAZIV"
        Me.colSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSKL_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKL_NAZIV.Visible = True
        Me.colSKL_NAZIV.VisibleIndex = 1
        Me.colSKL_NAZIV.Width = 450
        '
        'colvrsta_skladista
        '
        Me.colvrsta_skladista.Caption = "vrsta_skladista"
        Me.colvrsta_skladista.FieldName = "SKL_VRSTA_SKLADISTA"
        Me.colvrsta_skladista.Name = "colvrsta_skladista"
        Me.colvrsta_skladista.OptionsColumn.AllowEdit = False
        Me.colvrsta_skladista.OptionsColumn.AllowFocus = False
        Me.colvrsta_skladista.OptionsColumn.ShowInCustomizationForm = False
        Me.colvrsta_skladista.Width = 74
        '
        'GCGrupe
        '
        Me.GCGrupe.Location = New System.Drawing.Point(12, 267)
        Me.GCGrupe.MainView = Me.gViewGrupe
        Me.GCGrupe.Name = "GCGrupe"
        Me.GCGrupe.Size = New System.Drawing.Size(380, 172)
        Me.GCGrupe.TabIndex = 2
        Me.GCGrupe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gViewGrupe})
        '
        'gViewGrupe
        '
        Me.gViewGrupe.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAGP_ID, Me.colAGP_NAZIV, Me.colAGP_KATEGORIJA})
        Me.gViewGrupe.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gViewGrupe.GridControl = Me.GCGrupe
        Me.gViewGrupe.Name = "gViewGrupe"
        Me.gViewGrupe.OptionsBehavior.FocusLeaveOnTab = True
        Me.gViewGrupe.OptionsCustomization.AllowGroup = False
        Me.gViewGrupe.OptionsMenu.EnableGroupPanelMenu = False
        Me.gViewGrupe.OptionsNavigation.UseTabKey = False
        Me.gViewGrupe.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gViewGrupe.OptionsView.ShowGroupPanel = False
        Me.gViewGrupe.OptionsView.ShowIndicator = False
        '
        'colAGP_ID
        '
        Me.colAGP_ID.FieldName = "AGP_ID"
        Me.colAGP_ID.Name = "colAGP_ID"
        Me.colAGP_ID.OptionsColumn.AllowEdit = False
        Me.colAGP_ID.OptionsColumn.AllowFocus = False
        Me.colAGP_ID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colAGP_ID.OptionsColumn.FixedWidth = True
        Me.colAGP_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_NAZIV.Visible = True
        Me.colAGP_NAZIV.VisibleIndex = 0
        Me.colAGP_NAZIV.Width = 268
        '
        'colAGP_KATEGORIJA
        '
        Me.colAGP_KATEGORIJA.FieldName = "AGP_KATEGORIJA"
        Me.colAGP_KATEGORIJA.Name = "colAGP_KATEGORIJA"
        Me.colAGP_KATEGORIJA.OptionsColumn.AllowEdit = False
        Me.colAGP_KATEGORIJA.OptionsColumn.AllowFocus = False
        Me.colAGP_KATEGORIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_KATEGORIJA.Visible = True
        Me.colAGP_KATEGORIJA.VisibleIndex = 1
        Me.colAGP_KATEGORIJA.Width = 110
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 509)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(745, 509)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 8
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.rgSintAnalitika)
        Me.PanelControl1.Location = New System.Drawing.Point(398, 267)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(232, 65)
        Me.PanelControl1.TabIndex = 3
        Me.PanelControl1.TabStop = True
        '
        'rgSintAnalitika
        '
        Me.rgSintAnalitika.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgSintAnalitika.EditValue = CShort(0)
        Me.rgSintAnalitika.EnterMoveNextControl = True
        Me.rgSintAnalitika.Location = New System.Drawing.Point(2, 2)
        Me.rgSintAnalitika.Name = "rgSintAnalitika"
        Me.rgSintAnalitika.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgSintAnalitika.Properties.Appearance.Options.UseBackColor = True
        Me.rgSintAnalitika.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgSintAnalitika.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(0), "sintet"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(1), "analitik")})
        Me.rgSintAnalitika.Size = New System.Drawing.Size(228, 61)
        Me.rgSintAnalitika.TabIndex = 0
        '
        'GCPartneri
        '
        Me.GCPartneri.Location = New System.Drawing.Point(398, 12)
        Me.GCPartneri.MainView = Me.GViewPartneri
        Me.GCPartneri.Name = "GCPartneri"
        Me.GCPartneri.Size = New System.Drawing.Size(443, 249)
        Me.GCPartneri.TabIndex = 1
        Me.GCPartneri.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewPartneri})
        '
        'GViewPartneri
        '
        Me.GViewPartneri.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_SIFRA, Me.colP_NAZIV})
        Me.GViewPartneri.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewPartneri.GridControl = Me.GCPartneri
        Me.GViewPartneri.Name = "GViewPartneri"
        Me.GViewPartneri.OptionsBehavior.FocusLeaveOnTab = True
        Me.GViewPartneri.OptionsCustomization.AllowColumnMoving = False
        Me.GViewPartneri.OptionsCustomization.AllowFilter = False
        Me.GViewPartneri.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GViewPartneri.OptionsMenu.EnableColumnMenu = False
        Me.GViewPartneri.OptionsMenu.EnableFooterMenu = False
        Me.GViewPartneri.OptionsMenu.EnableGroupPanelMenu = False
        Me.GViewPartneri.OptionsNavigation.UseTabKey = False
        Me.GViewPartneri.OptionsView.ShowAutoFilterRow = True
        Me.GViewPartneri.OptionsView.ShowGroupPanel = False
        Me.GViewPartneri.OptionsView.ShowIndicator = False
        Me.GViewPartneri.ViewCaption = "kupci"
        '
        'colP_SIFRA
        '
        Me.colP_SIFRA.Caption = "sifra"
        Me.colP_SIFRA.FieldName = "P_SIFRA"
        Me.colP_SIFRA.Name = "colP_SIFRA"
        Me.colP_SIFRA.OptionsColumn.AllowEdit = False
        Me.colP_SIFRA.OptionsColumn.AllowFocus = False
        Me.colP_SIFRA.OptionsColumn.FixedWidth = True
        Me.colP_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_SIFRA.Visible = True
        Me.colP_SIFRA.VisibleIndex = 0
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.Caption = "naziv"
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 1
        Me.colP_NAZIV.Width = 161
        '
        'GCPeriod
        '
        Me.GCPeriod.Controls.Add(Me.cboPeriodi)
        Me.GCPeriod.Controls.Add(Me.deOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblDoDatuma)
        Me.GCPeriod.Controls.Add(Me.deDodatuma)
        Me.GCPeriod.Location = New System.Drawing.Point(398, 338)
        Me.GCPeriod.Name = "GCPeriod"
        Me.GCPeriod.Size = New System.Drawing.Size(232, 101)
        Me.GCPeriod.TabIndex = 4
        Me.GCPeriod.TabStop = True
        Me.GCPeriod.Text = "GCPeriod"
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(200, 35)
        Me.cboPeriodi.Name = "cboPeriodi"
        Me.cboPeriodi.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboPeriodi.Properties.Appearance.Options.UseBackColor = True
        Me.cboPeriodi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboPeriodi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPeriodi.Properties.DropDownRows = 8
        Me.cboPeriodi.Size = New System.Drawing.Size(18, 18)
        Me.cboPeriodi.TabIndex = 4
        Me.cboPeriodi.TabStop = False
        '
        'deOdDatuma
        '
        Me.deOdDatuma.EditValue = Nothing
        Me.deOdDatuma.EnterMoveNextControl = True
        Me.deOdDatuma.Location = New System.Drawing.Point(76, 35)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 23, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(114, 20)
        Me.deOdDatuma.TabIndex = 1
        '
        'lblOdDatuma
        '
        Me.lblOdDatuma.Location = New System.Drawing.Point(16, 38)
        Me.lblOdDatuma.Name = "lblOdDatuma"
        Me.lblOdDatuma.Size = New System.Drawing.Size(54, 13)
        Me.lblOdDatuma.TabIndex = 0
        Me.lblOdDatuma.Text = "Od Datuma"
        '
        'lblDoDatuma
        '
        Me.lblDoDatuma.Location = New System.Drawing.Point(16, 64)
        Me.lblDoDatuma.Name = "lblDoDatuma"
        Me.lblDoDatuma.Size = New System.Drawing.Size(53, 13)
        Me.lblDoDatuma.TabIndex = 2
        Me.lblDoDatuma.Text = "Do Datuma"
        '
        'deDodatuma
        '
        Me.deDodatuma.EditValue = Nothing
        Me.deDodatuma.EnterMoveNextControl = True
        Me.deDodatuma.Location = New System.Drawing.Point(75, 61)
        Me.deDodatuma.Name = "deDodatuma"
        Me.deDodatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDodatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDodatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDodatuma.Properties.Mask.EditMask = ""
        Me.deDodatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDodatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDodatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 34, 0)
        Me.deDodatuma.Size = New System.Drawing.Size(114, 20)
        Me.deDodatuma.TabIndex = 3
        '
        'CheckLista
        '
        Me.CheckLista.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnHotTrackEx
        Me.CheckLista.Location = New System.Drawing.Point(5, 27)
        Me.CheckLista.Name = "CheckLista"
        Me.CheckLista.Size = New System.Drawing.Size(156, 140)
        Me.CheckLista.TabIndex = 0
        '
        'btnGore
        '
        Me.btnGore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGore.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnGore.ImageOptions.Image = CType(ResourceManager.GetObject("btnGore.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGore.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnGore.Location = New System.Drawing.Point(167, 95)
        Me.btnGore.Name = "btnGore"
        Me.btnGore.Size = New System.Drawing.Size(33, 33)
        Me.btnGore.TabIndex = 1
        '
        'btnDole
        '
        Me.btnDole.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDole.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDole.ImageOptions.Image = CType(ResourceManager.GetObject("btnDole.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDole.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDole.Location = New System.Drawing.Point(167, 134)
        Me.btnDole.Name = "btnDole"
        Me.btnDole.Size = New System.Drawing.Size(33, 33)
        Me.btnDole.TabIndex = 2
        '
        'GCGrupiranje
        '
        Me.GCGrupiranje.Controls.Add(Me.CheckLista)
        Me.GCGrupiranje.Controls.Add(Me.btnDole)
        Me.GCGrupiranje.Controls.Add(Me.btnGore)
        Me.GCGrupiranje.Location = New System.Drawing.Point(636, 267)
        Me.GCGrupiranje.Name = "GCGrupiranje"
        Me.GCGrupiranje.Size = New System.Drawing.Size(205, 172)
        Me.GCGrupiranje.TabIndex = 5
        Me.GCGrupiranje.TabStop = True
        Me.GCGrupiranje.Text = "GCGrupiranje"
        '
        'rgKupciDobavljaci
        '
        Me.rgKupciDobavljaci.EditValue = CShort(0)
        Me.rgKupciDobavljaci.Location = New System.Drawing.Point(114, 445)
        Me.rgKupciDobavljaci.Name = "rgKupciDobavljaci"
        Me.rgKupciDobavljaci.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgKupciDobavljaci.Properties.Appearance.Options.UseBackColor = True
        Me.rgKupciDobavljaci.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(0), "kup"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(1), "dob")})
        Me.rgKupciDobavljaci.Size = New System.Drawing.Size(278, 31)
        Me.rgKupciDobavljaci.TabIndex = 10
        '
        'chkSamoSaRazlikama
        '
        Me.chkSamoSaRazlikama.Location = New System.Drawing.Point(543, 480)
        Me.chkSamoSaRazlikama.Name = "chkSamoSaRazlikama"
        Me.chkSamoSaRazlikama.Properties.Caption = "chkSamoSaRazlikama"
        Me.chkSamoSaRazlikama.Size = New System.Drawing.Size(174, 20)
        Me.chkSamoSaRazlikama.TabIndex = 11
        '
        'cboJM
        '
        Me.cboJM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboJM.EnterMoveNextControl = True
        Me.cboJM.Location = New System.Drawing.Point(400, 456)
        Me.cboJM.Name = "cboJM"
        Me.cboJM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboJM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboJM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboJM.Properties.DropDownRows = 4
        Me.cboJM.Properties.NullText = ""
        Me.cboJM.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboJM.Properties.ShowFooter = False
        Me.cboJM.Properties.ShowHeader = False
        Me.cboJM.Size = New System.Drawing.Size(126, 20)
        Me.cboJM.TabIndex = 12
        '
        'lblJM
        '
        Me.lblJM.Location = New System.Drawing.Point(400, 441)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Size = New System.Drawing.Size(23, 13)
        Me.lblJM.TabIndex = 13
        Me.lblJM.Text = "lblJM"
        '
        'chkSamoSNarucenim
        '
        Me.chkSamoSNarucenim.Location = New System.Drawing.Point(543, 502)
        Me.chkSamoSNarucenim.Name = "chkSamoSNarucenim"
        Me.chkSamoSNarucenim.Properties.Caption = "chkSamoSNarucenim"
        Me.chkSamoSNarucenim.Size = New System.Drawing.Size(174, 20)
        Me.chkSamoSNarucenim.TabIndex = 14
        '
        'GCRazlike
        '
        Me.GCRazlike.Controls.Add(Me.rgRazlike)
        Me.GCRazlike.Location = New System.Drawing.Point(114, 483)
        Me.GCRazlike.Name = "GCRazlike"
        Me.GCRazlike.Size = New System.Drawing.Size(412, 60)
        Me.GCRazlike.TabIndex = 15
        Me.GCRazlike.Text = "GCRazlike"
        '
        'rgRazlike
        '
        Me.rgRazlike.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgRazlike.EditValue = CShort(0)
        Me.rgRazlike.Location = New System.Drawing.Point(2, 23)
        Me.rgRazlike.Name = "rgRazlike"
        Me.rgRazlike.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgRazlike.Properties.Appearance.Options.UseBackColor = True
        Me.rgRazlike.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(0), "11=9-10"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(1), "11=8-10"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(2), "11=8-9")})
        Me.rgRazlike.Size = New System.Drawing.Size(408, 35)
        Me.rgRazlike.TabIndex = 11
        '
        'chkSamoKolicine
        '
        Me.chkSamoKolicine.Location = New System.Drawing.Point(543, 524)
        Me.chkSamoKolicine.Name = "chkSamoKolicine"
        Me.chkSamoKolicine.Properties.Caption = "chkSamoKolicine"
        Me.chkSamoKolicine.Size = New System.Drawing.Size(174, 20)
        Me.chkSamoKolicine.TabIndex = 16
        '
        'RMNarucIsporucUpitnaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(853, 553)
        Me.Controls.Add(Me.chkSamoKolicine)
        Me.Controls.Add(Me.GCRazlike)
        Me.Controls.Add(Me.chkSamoSNarucenim)
        Me.Controls.Add(Me.lblJM)
        Me.Controls.Add(Me.cboJM)
        Me.Controls.Add(Me.chkSamoSaRazlikama)
        Me.Controls.Add(Me.rgKupciDobavljaci)
        Me.Controls.Add(Me.GCGrupiranje)
        Me.Controls.Add(Me.GCPeriod)
        Me.Controls.Add(Me.GCPartneri)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GCGrupe)
        Me.Controls.Add(Me.GControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(766, 505)
        Me.Name = "RMNarucIsporucUpitnaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMNarucIsporucUpitnaForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gViewGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.rgSintAnalitika.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPeriod.ResumeLayout(False)
        Me.GCPeriod.PerformLayout()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupiranje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCGrupiranje.ResumeLayout(False)
        CType(Me.rgKupciDobavljaci.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSamoSaRazlikama.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboJM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSamoSNarucenim.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCRazlike, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCRazlike.ResumeLayout(False)
        CType(Me.rgRazlike.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSamoKolicine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvrsta_skladista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCGrupe As DevExpress.XtraGrid.GridControl
    Friend WithEvents gViewGrupe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAGP_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents rgSintAnalitika As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GCPartneri As DevExpress.XtraGrid.GridControl
    Friend WithEvents GViewPartneri As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCPeriod As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CheckLista As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents btnGore As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDole As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCGrupiranje As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgKupciDobavljaci As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkSamoSaRazlikama As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colAGP_KATEGORIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboJM As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblJM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkSamoSNarucenim As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GCRazlike As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgRazlike As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkSamoKolicine As DevExpress.XtraEditors.CheckEdit
End Class
