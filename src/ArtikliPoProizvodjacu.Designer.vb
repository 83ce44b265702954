<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArtikliPoProizvodjacu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ArtikliPoProizvodjacu))
        Me.GCObrJed = New DevExpress.XtraGrid.GridControl()
        Me.gViewObrJed = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOJ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCProizvodjaci = New DevExpress.XtraGrid.GridControl()
        Me.GVProizvodjaci = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_ProizvodjacID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ProizvodjacNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.rgSintAnalitika = New DevExpress.XtraEditors.RadioGroup()
        Me.rgCijene = New DevExpress.XtraEditors.RadioGroup()
        Me.chkDnevnaObrada = New DevExpress.XtraEditors.CheckEdit()
        Me.GCPeriod = New DevExpress.XtraEditors.GroupControl()
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
        Me.chkSvaSkladista = New DevExpress.XtraEditors.CheckEdit()
        Me.GCTipPartnera = New DevExpress.XtraGrid.GridControl()
        Me.GViewTipPartnera = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rgObrJedPrimalac = New DevExpress.XtraEditors.RadioGroup()
        Me.rgProizvUvoznik = New DevExpress.XtraEditors.RadioGroup()
        Me.GCGrupiranje = New DevExpress.XtraEditors.GroupControl()
        Me.CheckLista = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.btnDole = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGore = New DevExpress.XtraEditors.SimpleButton()
        Me.lblJM = New DevExpress.XtraEditors.LabelControl()
        Me.cboJM = New DevExpress.XtraEditors.LookUpEdit()
        Me.chkStornoPrijenosnice = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GCObrJed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gViewObrJed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCProizvodjaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVProizvodjaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gViewGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgSintAnalitika.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgCijene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPeriod.SuspendLayout()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSvaSkladista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCTipPartnera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewTipPartnera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgObrJedPrimalac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgProizvUvoznik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupiranje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCGrupiranje.SuspendLayout()
        CType(Me.CheckLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboJM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkStornoPrijenosnice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCObrJed
        '
        Me.GCObrJed.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCObrJed.Location = New System.Drawing.Point(294, 237)
        Me.GCObrJed.MainView = Me.gViewObrJed
        Me.GCObrJed.Name = "GCObrJed"
        Me.GCObrJed.Size = New System.Drawing.Size(276, 211)
        Me.GCObrJed.TabIndex = 23
        Me.GCObrJed.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gViewObrJed})
        '
        'gViewObrJed
        '
        Me.gViewObrJed.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOJ_ID, Me.colOJ_NAZIV, Me.colOJ_PLUKASE})
        Me.gViewObrJed.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gViewObrJed.GridControl = Me.GCObrJed
        Me.gViewObrJed.Name = "gViewObrJed"
        Me.gViewObrJed.OptionsBehavior.FocusLeaveOnTab = True
        Me.gViewObrJed.OptionsCustomization.AllowGroup = False
        Me.gViewObrJed.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gViewObrJed.OptionsMenu.EnableGroupPanelMenu = False
        Me.gViewObrJed.OptionsNavigation.UseTabKey = False
        Me.gViewObrJed.OptionsView.ShowAutoFilterRow = True
        Me.gViewObrJed.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gViewObrJed.OptionsView.ShowGroupPanel = False
        Me.gViewObrJed.OptionsView.ShowIndicator = False
        Me.gViewObrJed.OptionsView.ShowViewCaption = True
        '
        'colOJ_ID
        '
        Me.colOJ_ID.FieldName = "OJ_ID"
        Me.colOJ_ID.Name = "colOJ_ID"
        Me.colOJ_ID.OptionsColumn.AllowEdit = False
        Me.colOJ_ID.OptionsColumn.AllowFocus = False
        Me.colOJ_ID.OptionsColumn.FixedWidth = True
        Me.colOJ_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colOJ_NAZIV
        '
        Me.colOJ_NAZIV.FieldName = "OJ_NAZIV"
        Me.colOJ_NAZIV.Name = "colOJ_NAZIV"
        Me.colOJ_NAZIV.OptionsColumn.AllowEdit = False
        Me.colOJ_NAZIV.OptionsColumn.AllowFocus = False
        Me.colOJ_NAZIV.OptionsColumn.FixedWidth = True
        Me.colOJ_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOJ_NAZIV.Visible = True
        Me.colOJ_NAZIV.VisibleIndex = 0
        Me.colOJ_NAZIV.Width = 340
        '
        'colOJ_PLUKASE
        '
        Me.colOJ_PLUKASE.FieldName = "OJ_PLUKASE"
        Me.colOJ_PLUKASE.Name = "colOJ_PLUKASE"
        Me.colOJ_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colOJ_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colOJ_PLUKASE.OptionsColumn.ShowInCustomizationForm = False
        '
        'GCProizvodjaci
        '
        Me.GCProizvodjaci.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCProizvodjaci.Location = New System.Drawing.Point(12, 237)
        Me.GCProizvodjaci.MainView = Me.GVProizvodjaci
        Me.GCProizvodjaci.Name = "GCProizvodjaci"
        Me.GCProizvodjaci.Size = New System.Drawing.Size(276, 211)
        Me.GCProizvodjaci.TabIndex = 22
        Me.GCProizvodjaci.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVProizvodjaci})
        '
        'GVProizvodjaci
        '
        Me.GVProizvodjaci.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_ProizvodjacID, Me.col_ProizvodjacNaziv, Me.colP_PLUKASE})
        Me.GVProizvodjaci.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVProizvodjaci.GridControl = Me.GCProizvodjaci
        Me.GVProizvodjaci.Name = "GVProizvodjaci"
        Me.GVProizvodjaci.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVProizvodjaci.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVProizvodjaci.OptionsNavigation.UseTabKey = False
        Me.GVProizvodjaci.OptionsView.ShowAutoFilterRow = True
        Me.GVProizvodjaci.OptionsView.ShowGroupPanel = False
        Me.GVProizvodjaci.OptionsView.ShowIndicator = False
        Me.GVProizvodjaci.OptionsView.ShowViewCaption = True
        '
        'col_ProizvodjacID
        '
        Me.col_ProizvodjacID.FieldName = "P_SIFRA"
        Me.col_ProizvodjacID.Name = "col_ProizvodjacID"
        Me.col_ProizvodjacID.OptionsColumn.AllowEdit = False
        Me.col_ProizvodjacID.OptionsColumn.AllowFocus = False
        Me.col_ProizvodjacID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ProizvodjacID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ProizvodjacID.OptionsColumn.FixedWidth = True
        Me.col_ProizvodjacID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_ProizvodjacID.Visible = True
        Me.col_ProizvodjacID.VisibleIndex = 0
        Me.col_ProizvodjacID.Width = 110
        '
        'col_ProizvodjacNaziv
        '
        Me.col_ProizvodjacNaziv.FieldName = "P_NAZIV"
        Me.col_ProizvodjacNaziv.Name = "col_ProizvodjacNaziv"
        Me.col_ProizvodjacNaziv.OptionsColumn.AllowEdit = False
        Me.col_ProizvodjacNaziv.OptionsColumn.AllowFocus = False
        Me.col_ProizvodjacNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ProizvodjacNaziv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ProizvodjacNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ProizvodjacNaziv.Visible = True
        Me.col_ProizvodjacNaziv.VisibleIndex = 1
        Me.col_ProizvodjacNaziv.Width = 277
        '
        'colP_PLUKASE
        '
        Me.colP_PLUKASE.FieldName = "P_PLUKASE"
        Me.colP_PLUKASE.Name = "colP_PLUKASE"
        Me.colP_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colP_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colP_PLUKASE.OptionsColumn.ShowInCustomizationForm = False
        '
        'GCGrupe
        '
        Me.GCGrupe.Location = New System.Drawing.Point(294, 12)
        Me.GCGrupe.MainView = Me.gViewGrupe
        Me.GCGrupe.Name = "GCGrupe"
        Me.GCGrupe.Size = New System.Drawing.Size(276, 219)
        Me.GCGrupe.TabIndex = 21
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
        Me.colAGP_NAZIV.Width = 340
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
        '
        'GControl
        '
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(276, 219)
        Me.GControl.TabIndex = 20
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
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 490)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 25
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(991, 490)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 24
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'rgSintAnalitika
        '
        Me.rgSintAnalitika.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgSintAnalitika.EditValue = CType(1, Byte)
        Me.rgSintAnalitika.EnterMoveNextControl = True
        Me.rgSintAnalitika.Location = New System.Drawing.Point(858, 452)
        Me.rgSintAnalitika.Name = "rgSintAnalitika"
        Me.rgSintAnalitika.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgSintAnalitika.Properties.Appearance.Options.UseBackColor = True
        Me.rgSintAnalitika.Properties.Columns = 2
        Me.rgSintAnalitika.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "sintet"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "analitik")})
        Me.rgSintAnalitika.Size = New System.Drawing.Size(229, 32)
        Me.rgSintAnalitika.TabIndex = 26
        '
        'rgCijene
        '
        Me.rgCijene.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgCijene.EditValue = CType(1, Byte)
        Me.rgCijene.EnterMoveNextControl = True
        Me.rgCijene.Location = New System.Drawing.Point(858, 343)
        Me.rgCijene.Name = "rgCijene"
        Me.rgCijene.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgCijene.Properties.Appearance.Options.UseBackColor = True
        Me.rgCijene.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "nab c"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "vpC"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "mpC")})
        Me.rgCijene.Size = New System.Drawing.Size(229, 103)
        Me.rgCijene.TabIndex = 29
        '
        'chkDnevnaObrada
        '
        Me.chkDnevnaObrada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDnevnaObrada.EnterMoveNextControl = True
        Me.chkDnevnaObrada.Location = New System.Drawing.Point(856, 316)
        Me.chkDnevnaObrada.Name = "chkDnevnaObrada"
        Me.chkDnevnaObrada.Properties.Caption = "chkDnevnaObrada"
        Me.chkDnevnaObrada.Size = New System.Drawing.Size(234, 20)
        Me.chkDnevnaObrada.TabIndex = 28
        '
        'GCPeriod
        '
        Me.GCPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPeriod.Controls.Add(Me.cboPeriodi)
        Me.GCPeriod.Controls.Add(Me.deOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblDoDatuma)
        Me.GCPeriod.Controls.Add(Me.deDodatuma)
        Me.GCPeriod.Location = New System.Drawing.Point(858, 209)
        Me.GCPeriod.Name = "GCPeriod"
        Me.GCPeriod.Size = New System.Drawing.Size(229, 101)
        Me.GCPeriod.TabIndex = 27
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
        'chkSvaSkladista
        '
        Me.chkSvaSkladista.EnterMoveNextControl = True
        Me.chkSvaSkladista.Location = New System.Drawing.Point(576, 237)
        Me.chkSvaSkladista.Name = "chkSvaSkladista"
        Me.chkSvaSkladista.Properties.Caption = "chkSvaSkladista"
        Me.chkSvaSkladista.Size = New System.Drawing.Size(234, 20)
        Me.chkSvaSkladista.TabIndex = 30
        '
        'GCTipPartnera
        '
        Me.GCTipPartnera.Location = New System.Drawing.Point(576, 12)
        Me.GCTipPartnera.MainView = Me.GViewTipPartnera
        Me.GCTipPartnera.Name = "GCTipPartnera"
        Me.GCTipPartnera.Size = New System.Drawing.Size(276, 219)
        Me.GCTipPartnera.TabIndex = 31
        Me.GCTipPartnera.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewTipPartnera})
        '
        'GViewTipPartnera
        '
        Me.GViewTipPartnera.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_TIPPARTNERA})
        Me.GViewTipPartnera.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewTipPartnera.GridControl = Me.GCTipPartnera
        Me.GViewTipPartnera.Name = "GViewTipPartnera"
        Me.GViewTipPartnera.OptionsBehavior.FocusLeaveOnTab = True
        Me.GViewTipPartnera.OptionsCustomization.AllowColumnMoving = False
        Me.GViewTipPartnera.OptionsCustomization.AllowFilter = False
        Me.GViewTipPartnera.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GViewTipPartnera.OptionsMenu.EnableColumnMenu = False
        Me.GViewTipPartnera.OptionsMenu.EnableFooterMenu = False
        Me.GViewTipPartnera.OptionsMenu.EnableGroupPanelMenu = False
        Me.GViewTipPartnera.OptionsNavigation.UseTabKey = False
        Me.GViewTipPartnera.OptionsView.ShowAutoFilterRow = True
        Me.GViewTipPartnera.OptionsView.ShowGroupPanel = False
        Me.GViewTipPartnera.OptionsView.ShowIndicator = False
        Me.GViewTipPartnera.OptionsView.ShowViewCaption = True
        '
        'colP_TIPPARTNERA
        '
        Me.colP_TIPPARTNERA.FieldName = "P_TIPPARTNERA"
        Me.colP_TIPPARTNERA.Name = "colP_TIPPARTNERA"
        Me.colP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.colP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.colP_TIPPARTNERA.OptionsColumn.FixedWidth = True
        Me.colP_TIPPARTNERA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_TIPPARTNERA.Visible = True
        Me.colP_TIPPARTNERA.VisibleIndex = 0
        Me.colP_TIPPARTNERA.Width = 130
        '
        'rgObrJedPrimalac
        '
        Me.rgObrJedPrimalac.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rgObrJedPrimalac.EditValue = CType(0, Byte)
        Me.rgObrJedPrimalac.EnterMoveNextControl = True
        Me.rgObrJedPrimalac.Location = New System.Drawing.Point(294, 454)
        Me.rgObrJedPrimalac.Name = "rgObrJedPrimalac"
        Me.rgObrJedPrimalac.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgObrJedPrimalac.Properties.Appearance.Options.UseBackColor = True
        Me.rgObrJedPrimalac.Properties.Columns = 2
        Me.rgObrJedPrimalac.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "obraččunska"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "primalac")})
        Me.rgObrJedPrimalac.Size = New System.Drawing.Size(276, 32)
        Me.rgObrJedPrimalac.TabIndex = 33
        '
        'rgProizvUvoznik
        '
        Me.rgProizvUvoznik.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rgProizvUvoznik.EditValue = CType(0, Byte)
        Me.rgProizvUvoznik.EnterMoveNextControl = True
        Me.rgProizvUvoznik.Location = New System.Drawing.Point(12, 454)
        Me.rgProizvUvoznik.Name = "rgProizvUvoznik"
        Me.rgProizvUvoznik.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgProizvUvoznik.Properties.Appearance.Options.UseBackColor = True
        Me.rgProizvUvoznik.Properties.Columns = 2
        Me.rgProizvUvoznik.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "proizv"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "uvozniK")})
        Me.rgProizvUvoznik.Size = New System.Drawing.Size(276, 32)
        Me.rgProizvUvoznik.TabIndex = 32
        '
        'GCGrupiranje
        '
        Me.GCGrupiranje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCGrupiranje.Controls.Add(Me.CheckLista)
        Me.GCGrupiranje.Controls.Add(Me.btnDole)
        Me.GCGrupiranje.Controls.Add(Me.btnGore)
        Me.GCGrupiranje.Location = New System.Drawing.Point(858, 12)
        Me.GCGrupiranje.Name = "GCGrupiranje"
        Me.GCGrupiranje.Size = New System.Drawing.Size(229, 191)
        Me.GCGrupiranje.TabIndex = 34
        Me.GCGrupiranje.TabStop = True
        Me.GCGrupiranje.Text = "GCGrupiranje"
        '
        'CheckLista
        '
        Me.CheckLista.HotTrackSelectMode = DevExpress.XtraEditors.HotTrackSelectMode.SelectItemOnHotTrackEx
        Me.CheckLista.Location = New System.Drawing.Point(5, 27)
        Me.CheckLista.Name = "CheckLista"
        Me.CheckLista.Size = New System.Drawing.Size(180, 159)
        Me.CheckLista.TabIndex = 0
        '
        'btnDole
        '
        Me.btnDole.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDole.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnDole.ImageOptions.Image = CType(resources.GetObject("btnDole.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDole.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnDole.Location = New System.Drawing.Point(191, 153)
        Me.btnDole.Name = "btnDole"
        Me.btnDole.Size = New System.Drawing.Size(33, 33)
        Me.btnDole.TabIndex = 2
        '
        'btnGore
        '
        Me.btnGore.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGore.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnGore.ImageOptions.Image = CType(resources.GetObject("btnGore.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGore.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnGore.Location = New System.Drawing.Point(191, 114)
        Me.btnGore.Name = "btnGore"
        Me.btnGore.Size = New System.Drawing.Size(33, 33)
        Me.btnGore.TabIndex = 1
        '
        'lblJM
        '
        Me.lblJM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblJM.Location = New System.Drawing.Point(858, 484)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Size = New System.Drawing.Size(23, 13)
        Me.lblJM.TabIndex = 36
        Me.lblJM.Text = "lblJM"
        '
        'cboJM
        '
        Me.cboJM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboJM.EnterMoveNextControl = True
        Me.cboJM.Location = New System.Drawing.Point(858, 502)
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
        Me.cboJM.TabIndex = 35
        '
        'chkStornoPrijenosnice
        '
        Me.chkStornoPrijenosnice.EnterMoveNextControl = True
        Me.chkStornoPrijenosnice.Location = New System.Drawing.Point(576, 262)
        Me.chkStornoPrijenosnice.Name = "chkStornoPrijenosnice"
        Me.chkStornoPrijenosnice.Properties.Caption = "chkStornoPrijenosnice"
        Me.chkStornoPrijenosnice.Size = New System.Drawing.Size(234, 20)
        Me.chkStornoPrijenosnice.TabIndex = 37
        '
        'ArtikliPoProizvodjacu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1099, 534)
        Me.Controls.Add(Me.chkStornoPrijenosnice)
        Me.Controls.Add(Me.lblJM)
        Me.Controls.Add(Me.cboJM)
        Me.Controls.Add(Me.GCGrupiranje)
        Me.Controls.Add(Me.rgObrJedPrimalac)
        Me.Controls.Add(Me.rgProizvUvoznik)
        Me.Controls.Add(Me.GCTipPartnera)
        Me.Controls.Add(Me.chkSvaSkladista)
        Me.Controls.Add(Me.rgSintAnalitika)
        Me.Controls.Add(Me.rgCijene)
        Me.Controls.Add(Me.chkDnevnaObrada)
        Me.Controls.Add(Me.GCPeriod)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GCObrJed)
        Me.Controls.Add(Me.GCProizvodjaci)
        Me.Controls.Add(Me.GCGrupe)
        Me.Controls.Add(Me.GControl)
        Me.IconOptions.Icon = CType(resources.GetObject("ArtikliPoProizvodjacu.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1101, 566)
        Me.Name = "ArtikliPoProizvodjacu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ArtikliPoProizvodjacu"
        CType(Me.GCObrJed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gViewObrJed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCProizvodjaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVProizvodjaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gViewGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgSintAnalitika.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgCijene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPeriod.ResumeLayout(False)
        Me.GCPeriod.PerformLayout()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSvaSkladista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCTipPartnera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewTipPartnera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgObrJedPrimalac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgProizvUvoznik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupiranje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCGrupiranje.ResumeLayout(False)
        CType(Me.CheckLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboJM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStornoPrijenosnice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GCObrJed As DevExpress.XtraGrid.GridControl
    Friend WithEvents gViewObrJed As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colOJ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOJ_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOJ_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCProizvodjaci As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVProizvodjaci As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_ProizvodjacID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ProizvodjacNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCGrupe As DevExpress.XtraGrid.GridControl
    Friend WithEvents gViewGrupe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAGP_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_KATEGORIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvrsta_skladista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rgSintAnalitika As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rgCijene As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkDnevnaObrada As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GCPeriod As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkSvaSkladista As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GCTipPartnera As DevExpress.XtraGrid.GridControl
    Friend WithEvents GViewTipPartnera As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colP_TIPPARTNERA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rgObrJedPrimalac As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rgProizvUvoznik As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GCGrupiranje As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CheckLista As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents btnDole As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGore As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblJM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboJM As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents chkStornoPrijenosnice As DevExpress.XtraEditors.CheckEdit
End Class
