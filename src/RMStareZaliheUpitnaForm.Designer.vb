<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMStareZaliheUpitnaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RMStareZaliheUpitnaForm))
        Me.rgCijene = New DevExpress.XtraEditors.RadioGroup()
        Me.chkDnevnaObrada = New DevExpress.XtraEditors.CheckEdit()
        Me.GCProizvodjaci = New DevExpress.XtraGrid.GridControl()
        Me.gvProizvodjaci = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPRO_P_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRO_P_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRO_P_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCGrupiranje = New DevExpress.XtraEditors.GroupControl()
        Me.CheckLista = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.btnDole = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGore = New DevExpress.XtraEditors.SimpleButton()
        Me.GCPeriod = New DevExpress.XtraEditors.GroupControl()
        Me.lblDana = New DevExpress.XtraEditors.LabelControl()
        Me.ceBrojDana = New DevExpress.XtraEditors.CalcEdit()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.lblStarijeOd = New DevExpress.XtraEditors.LabelControl()
        Me.GCUvoznik = New DevExpress.XtraGrid.GridControl()
        Me.GViewUvoznici = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GCGrupe = New DevExpress.XtraGrid.GridControl()
        Me.gViewGrupe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAGP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_KATEGORIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvrsta_skladista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblJM = New DevExpress.XtraEditors.LabelControl()
        Me.cboJM = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.rgCijene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCProizvodjaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvProizvodjaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupiranje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCGrupiranje.SuspendLayout()
        CType(Me.CheckLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPeriod.SuspendLayout()
        CType(Me.ceBrojDana.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCUvoznik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewUvoznici, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gViewGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboJM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rgCijene
        '
        Me.rgCijene.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgCijene.EditValue = CType(1, Byte)
        Me.rgCijene.EnterMoveNextControl = True
        Me.rgCijene.Location = New System.Drawing.Point(699, 226)
        Me.rgCijene.Name = "rgCijene"
        Me.rgCijene.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgCijene.Properties.Appearance.Options.UseBackColor = True
        Me.rgCijene.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "nab c"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "vpC"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "mpC")})
        Me.rgCijene.Size = New System.Drawing.Size(232, 75)
        Me.rgCijene.TabIndex = 21
        '
        'chkDnevnaObrada
        '
        Me.chkDnevnaObrada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDnevnaObrada.EnterMoveNextControl = True
        Me.chkDnevnaObrada.Location = New System.Drawing.Point(697, 201)
        Me.chkDnevnaObrada.Name = "chkDnevnaObrada"
        Me.chkDnevnaObrada.Properties.Caption = "chkDnevnaObrada"
        Me.chkDnevnaObrada.Size = New System.Drawing.Size(234, 20)
        Me.chkDnevnaObrada.TabIndex = 17
        '
        'GCProizvodjaci
        '
        Me.GCProizvodjaci.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCProizvodjaci.Location = New System.Drawing.Point(349, 246)
        Me.GCProizvodjaci.MainView = Me.gvProizvodjaci
        Me.GCProizvodjaci.Name = "GCProizvodjaci"
        Me.GCProizvodjaci.Size = New System.Drawing.Size(344, 193)
        Me.GCProizvodjaci.TabIndex = 14
        Me.GCProizvodjaci.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvProizvodjaci})
        '
        'gvProizvodjaci
        '
        Me.gvProizvodjaci.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPRO_P_SIFRA, Me.colPRO_P_NAZIV, Me.colPRO_P_PLUKASE})
        Me.gvProizvodjaci.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvProizvodjaci.GridControl = Me.GCProizvodjaci
        Me.gvProizvodjaci.Name = "gvProizvodjaci"
        Me.gvProizvodjaci.OptionsBehavior.FocusLeaveOnTab = True
        Me.gvProizvodjaci.OptionsCustomization.AllowColumnMoving = False
        Me.gvProizvodjaci.OptionsCustomization.AllowFilter = False
        Me.gvProizvodjaci.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvProizvodjaci.OptionsMenu.EnableColumnMenu = False
        Me.gvProizvodjaci.OptionsMenu.EnableFooterMenu = False
        Me.gvProizvodjaci.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvProizvodjaci.OptionsNavigation.UseTabKey = False
        Me.gvProizvodjaci.OptionsView.ShowAutoFilterRow = True
        Me.gvProizvodjaci.OptionsView.ShowGroupPanel = False
        Me.gvProizvodjaci.OptionsView.ShowIndicator = False
        Me.gvProizvodjaci.OptionsView.ShowViewCaption = True
        '
        'colPRO_P_SIFRA
        '
        Me.colPRO_P_SIFRA.Caption = "sifra"
        Me.colPRO_P_SIFRA.FieldName = "P_SIFRA"
        Me.colPRO_P_SIFRA.Name = "colPRO_P_SIFRA"
        Me.colPRO_P_SIFRA.OptionsColumn.AllowEdit = False
        Me.colPRO_P_SIFRA.OptionsColumn.AllowFocus = False
        Me.colPRO_P_SIFRA.OptionsColumn.FixedWidth = True
        Me.colPRO_P_SIFRA.OptionsFilter.AutoFilterCondition = CType(4, DevExpress.XtraGrid.Columns.AutoFilterCondition)
        Me.colPRO_P_SIFRA.Visible = True
        Me.colPRO_P_SIFRA.VisibleIndex = 0
        '
        'colPRO_P_NAZIV
        '
        Me.colPRO_P_NAZIV.Caption = "naziv"
        Me.colPRO_P_NAZIV.FieldName = "P_NAZIV"
        Me.colPRO_P_NAZIV.Name = "colPRO_P_NAZIV"
        Me.colPRO_P_NAZIV.OptionsColumn.AllowEdit = False
        Me.colPRO_P_NAZIV.OptionsColumn.AllowFocus = False
        Me.colPRO_P_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPRO_P_NAZIV.Visible = True
        Me.colPRO_P_NAZIV.VisibleIndex = 1
        Me.colPRO_P_NAZIV.Width = 161
        '
        'colPRO_P_PLUKASE
        '
        Me.colPRO_P_PLUKASE.FieldName = "P_PLUKASE"
        Me.colPRO_P_PLUKASE.Name = "colPRO_P_PLUKASE"
        Me.colPRO_P_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colPRO_P_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colPRO_P_PLUKASE.OptionsColumn.ShowInCustomizationForm = False
        '
        'GCGrupiranje
        '
        Me.GCGrupiranje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCGrupiranje.Controls.Add(Me.CheckLista)
        Me.GCGrupiranje.Controls.Add(Me.btnDole)
        Me.GCGrupiranje.Controls.Add(Me.btnGore)
        Me.GCGrupiranje.Location = New System.Drawing.Point(699, 307)
        Me.GCGrupiranje.Name = "GCGrupiranje"
        Me.GCGrupiranje.Size = New System.Drawing.Size(232, 132)
        Me.GCGrupiranje.TabIndex = 18
        Me.GCGrupiranje.TabStop = True
        Me.GCGrupiranje.Text = "GCGrupiranje"
        '
        'CheckLista
        '
        Me.CheckLista.HotTrackSelectMode = CType(1, DevExpress.XtraEditors.HotTrackSelectMode)
        Me.CheckLista.Location = New System.Drawing.Point(5, 27)
        Me.CheckLista.Name = "CheckLista"
        Me.CheckLista.Size = New System.Drawing.Size(156, 98)
        Me.CheckLista.TabIndex = 0
        '
        'btnDole
        '
        Me.btnDole.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDole.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDole.ImageOptions.Image = CType(resources.GetObject("btnDole.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDole.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.btnDole.Location = New System.Drawing.Point(187, 92)
        Me.btnDole.Name = "btnDole"
        Me.btnDole.Size = New System.Drawing.Size(33, 33)
        Me.btnDole.TabIndex = 2
        '
        'btnGore
        '
        Me.btnGore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGore.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnGore.ImageOptions.Image = CType(resources.GetObject("btnGore.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGore.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.btnGore.Location = New System.Drawing.Point(187, 49)
        Me.btnGore.Name = "btnGore"
        Me.btnGore.Size = New System.Drawing.Size(33, 33)
        Me.btnGore.TabIndex = 1
        '
        'GCPeriod
        '
        Me.GCPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPeriod.Controls.Add(Me.lblDana)
        Me.GCPeriod.Controls.Add(Me.ceBrojDana)
        Me.GCPeriod.Controls.Add(Me.deOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblStarijeOd)
        Me.GCPeriod.Location = New System.Drawing.Point(697, 12)
        Me.GCPeriod.Name = "GCPeriod"
        Me.GCPeriod.Size = New System.Drawing.Size(234, 101)
        Me.GCPeriod.TabIndex = 15
        Me.GCPeriod.TabStop = True
        Me.GCPeriod.Text = "GCPeriod"
        '
        'lblDana
        '
        Me.lblDana.Location = New System.Drawing.Point(196, 64)
        Me.lblDana.Name = "lblDana"
        Me.lblDana.Size = New System.Drawing.Size(26, 13)
        Me.lblDana.TabIndex = 4
        Me.lblDana.Text = "DaNa"
        '
        'ceBrojDana
        '
        Me.ceBrojDana.EnterMoveNextControl = True
        Me.ceBrojDana.Location = New System.Drawing.Point(97, 61)
        Me.ceBrojDana.Name = "ceBrojDana"
        Me.ceBrojDana.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceBrojDana.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceBrojDana.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ceBrojDana.Size = New System.Drawing.Size(93, 20)
        Me.ceBrojDana.TabIndex = 3
        '
        'deOdDatuma
        '
        Me.deOdDatuma.EditValue = Nothing
        Me.deOdDatuma.EnterMoveNextControl = True
        Me.deOdDatuma.Location = New System.Drawing.Point(97, 35)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 23, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(93, 20)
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
        'lblStarijeOd
        '
        Me.lblStarijeOd.Location = New System.Drawing.Point(16, 64)
        Me.lblStarijeOd.Name = "lblStarijeOd"
        Me.lblStarijeOd.Size = New System.Drawing.Size(24, 13)
        Me.lblStarijeOd.TabIndex = 2
        Me.lblStarijeOd.Text = "starij"
        '
        'GCUvoznik
        '
        Me.GCUvoznik.Location = New System.Drawing.Point(347, 12)
        Me.GCUvoznik.MainView = Me.GViewUvoznici
        Me.GCUvoznik.Name = "GCUvoznik"
        Me.GCUvoznik.Size = New System.Drawing.Size(344, 228)
        Me.GCUvoznik.TabIndex = 12
        Me.GCUvoznik.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewUvoznici})
        '
        'GViewUvoznici
        '
        Me.GViewUvoznici.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_SIFRA, Me.colP_NAZIV, Me.colP_PLUKASE})
        Me.GViewUvoznici.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewUvoznici.GridControl = Me.GCUvoznik
        Me.GViewUvoznici.Name = "GViewUvoznici"
        Me.GViewUvoznici.OptionsBehavior.FocusLeaveOnTab = True
        Me.GViewUvoznici.OptionsCustomization.AllowColumnMoving = False
        Me.GViewUvoznici.OptionsCustomization.AllowFilter = False
        Me.GViewUvoznici.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GViewUvoznici.OptionsMenu.EnableColumnMenu = False
        Me.GViewUvoznici.OptionsMenu.EnableFooterMenu = False
        Me.GViewUvoznici.OptionsMenu.EnableGroupPanelMenu = False
        Me.GViewUvoznici.OptionsNavigation.UseTabKey = False
        Me.GViewUvoznici.OptionsView.ShowAutoFilterRow = True
        Me.GViewUvoznici.OptionsView.ShowGroupPanel = False
        Me.GViewUvoznici.OptionsView.ShowIndicator = False
        Me.GViewUvoznici.OptionsView.ShowViewCaption = True
        '
        'colP_SIFRA
        '
        Me.colP_SIFRA.Caption = "sifra"
        Me.colP_SIFRA.FieldName = "P_SIFRA"
        Me.colP_SIFRA.Name = "colP_SIFRA"
        Me.colP_SIFRA.OptionsColumn.AllowEdit = False
        Me.colP_SIFRA.OptionsColumn.AllowFocus = False
        Me.colP_SIFRA.OptionsColumn.FixedWidth = True
        Me.colP_SIFRA.OptionsFilter.AutoFilterCondition = CType(4, DevExpress.XtraGrid.Columns.AutoFilterCondition)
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
        'colP_PLUKASE
        '
        Me.colP_PLUKASE.FieldName = "P_PLUKASE"
        Me.colP_PLUKASE.Name = "colP_PLUKASE"
        Me.colP_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colP_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colP_PLUKASE.OptionsColumn.ShowInCustomizationForm = False
        '
        'rgVrsta
        '
        Me.rgVrsta.EditValue = CType(1, Byte)
        Me.rgVrsta.EnterMoveNextControl = True
        Me.rgVrsta.Location = New System.Drawing.Point(697, 119)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "svi doksi"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "ulazi i izlazi"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "samo ulazi")})
        Me.rgVrsta.Size = New System.Drawing.Size(234, 76)
        Me.rgVrsta.TabIndex = 3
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
        Me.btnIzlaz.TabIndex = 20
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(835, 453)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 19
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'GCGrupe
        '
        Me.GCGrupe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCGrupe.Location = New System.Drawing.Point(12, 246)
        Me.GCGrupe.MainView = Me.gViewGrupe
        Me.GCGrupe.Name = "GCGrupe"
        Me.GCGrupe.Size = New System.Drawing.Size(329, 193)
        Me.GCGrupe.TabIndex = 13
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
        Me.gViewGrupe.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gViewGrupe.OptionsMenu.EnableGroupPanelMenu = False
        Me.gViewGrupe.OptionsNavigation.UseTabKey = False
        Me.gViewGrupe.OptionsView.ShowAutoFilterRow = True
        Me.gViewGrupe.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gViewGrupe.OptionsView.ShowGroupPanel = False
        Me.gViewGrupe.OptionsView.ShowIndicator = False
        Me.gViewGrupe.OptionsView.ShowViewCaption = True
        '
        'colAGP_ID
        '
        Me.colAGP_ID.FieldName = "AGP_ID"
        Me.colAGP_ID.Name = "colAGP_ID"
        Me.colAGP_ID.OptionsColumn.AllowEdit = False
        Me.colAGP_ID.OptionsColumn.AllowFocus = False
        Me.colAGP_ID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colAGP_ID.OptionsColumn.FixedWidth = True
        Me.colAGP_ID.OptionsFilter.AutoFilterCondition = CType(4, DevExpress.XtraGrid.Columns.AutoFilterCondition)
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
        Me.colAGP_NAZIV.Width = 229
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
        Me.colAGP_KATEGORIJA.Width = 98
        '
        'GControl
        '
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(329, 228)
        Me.GControl.TabIndex = 11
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
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.OptionsView.ShowViewCaption = True
        '
        'colSKL_ID
        '
        Me.colSKL_ID.FieldName = "SKL_ID"
        Me.colSKL_ID.Name = "colSKL_ID"
        Me.colSKL_ID.OptionsColumn.AllowEdit = False
        Me.colSKL_ID.OptionsColumn.AllowFocus = False
        Me.colSKL_ID.OptionsColumn.FixedWidth = True
        Me.colSKL_ID.OptionsFilter.AutoFilterCondition = CType(4, DevExpress.XtraGrid.Columns.AutoFilterCondition)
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
        'lblJM
        '
        Me.lblJM.Location = New System.Drawing.Point(699, 446)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Size = New System.Drawing.Size(23, 13)
        Me.lblJM.TabIndex = 22
        Me.lblJM.Text = "lblJM"
        '
        'cboJM
        '
        Me.cboJM.EnterMoveNextControl = True
        Me.cboJM.Location = New System.Drawing.Point(699, 465)
        Me.cboJM.Name = "cboJM"
        Me.cboJM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboJM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboJM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cboJM.Properties.DropDownRows = 5
        Me.cboJM.Properties.NullText = ""
        Me.cboJM.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboJM.Properties.ShowFooter = False
        Me.cboJM.Properties.ShowHeader = False
        Me.cboJM.Size = New System.Drawing.Size(126, 20)
        Me.cboJM.TabIndex = 23
        '
        'RMStareZaliheUpitnaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(943, 497)
        Me.Controls.Add(Me.lblJM)
        Me.Controls.Add(Me.cboJM)
        Me.Controls.Add(Me.rgVrsta)
        Me.Controls.Add(Me.rgCijene)
        Me.Controls.Add(Me.chkDnevnaObrada)
        Me.Controls.Add(Me.GCProizvodjaci)
        Me.Controls.Add(Me.GCGrupiranje)
        Me.Controls.Add(Me.GCPeriod)
        Me.Controls.Add(Me.GCUvoznik)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GCGrupe)
        Me.Controls.Add(Me.GControl)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("RMStareZaliheUpitnaForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RMStareZaliheUpitnaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMStareZaliheUpitnaForm"
        CType(Me.rgCijene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCProizvodjaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProizvodjaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupiranje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCGrupiranje.ResumeLayout(False)
        CType(Me.CheckLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPeriod.ResumeLayout(False)
        Me.GCPeriod.PerformLayout()
        CType(Me.ceBrojDana.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCUvoznik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewUvoznici, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gViewGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboJM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rgCijene As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkDnevnaObrada As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GCProizvodjaci As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvProizvodjaci As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPRO_P_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRO_P_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRO_P_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCGrupiranje As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CheckLista As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents btnDole As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGore As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCPeriod As DevExpress.XtraEditors.GroupControl
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStarijeOd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCUvoznik As DevExpress.XtraGrid.GridControl
    Friend WithEvents GViewUvoznici As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCGrupe As DevExpress.XtraGrid.GridControl
    Friend WithEvents gViewGrupe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAGP_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvrsta_skladista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceBrojDana As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblDana As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colAGP_KATEGORIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblJM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboJM As DevExpress.XtraEditors.LookUpEdit
End Class
