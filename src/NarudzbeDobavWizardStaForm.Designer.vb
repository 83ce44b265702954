Partial Class NarudzbeDobavWizardStaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NarudzbeDobavWizardStaForm))
        Me.GCProizvodjaci = New DevExpress.XtraGrid.GridControl()
        Me.GWProizvodjaci = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_Proizvodjac_Flag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ProizvodjacID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ProizvodjacNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCGrupe = New DevExpress.XtraGrid.GridControl()
        Me.GVGrupe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_Grupa_Flag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_GrupaNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_KategorijaNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_GrupaID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCMarka = New DevExpress.XtraGrid.GridControl()
        Me.GVMarka = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMarka_Flag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ART_MARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlStavke = New DevExpress.XtraEditors.PanelControl()
        Me.lbnKatBr = New DevExpress.XtraEditors.LabelControl()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lbnDatumZadnje = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumZadnje = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKolNeisporuceno = New DevExpress.XtraEditors.LabelControl()
        Me.lblKolNeisporuceno = New DevExpress.XtraEditors.LabelControl()
        Me.GCZamjenski = New DevExpress.XtraGrid.GridControl()
        Me.GVZamjenski = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSIFRAZamjenski = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBRZamjenski = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZIVZamjenski = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTANJEZamjenski = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZAMJENSKAGRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_NCZamjenski = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENABEZZamjenski = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGRUPAUZamjenskim = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCSkladista = New DevExpress.XtraGrid.GridControl()
        Me.GVSkladista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRASPOLOZIVO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStanje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUlazi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPREDRACUNI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZLAZI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRAStanja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.memoInfoArtikla = New DevExpress.XtraEditors.MemoEdit()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.lbnNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.GCArtikli = New DevExpress.XtraGrid.GridControl()
        Me.GVArtikli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_FC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_FV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ORGBROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_MARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_RANG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_BREND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRODAJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRASPOLOZIVO2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCBrend = New DevExpress.XtraGrid.GridControl()
        Me.GVBrend = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ART_BREND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCUvoznik = New DevExpress.XtraGrid.GridControl()
        Me.GVUvoznik = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUvoznikFlag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUvoznikID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUvoznikNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.GCProizvodjaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GWProizvodjaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCMarka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVMarka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlStavke.SuspendLayout()
        CType(Me.GCZamjenski, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVZamjenski, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoInfoArtikla.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCArtikli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVArtikli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCBrend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVBrend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCUvoznik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVUvoznik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCProizvodjaci
        '
        Me.GCProizvodjaci.Location = New System.Drawing.Point(12, 12)
        Me.GCProizvodjaci.MainView = Me.GWProizvodjaci
        Me.GCProizvodjaci.Name = "GCProizvodjaci"
        Me.GCProizvodjaci.Size = New System.Drawing.Size(389, 275)
        Me.GCProizvodjaci.TabIndex = 0
        Me.GCProizvodjaci.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GWProizvodjaci})
        '
        'GWProizvodjaci
        '
        Me.GWProizvodjaci.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_Proizvodjac_Flag, Me.col_ProizvodjacID, Me.col_ProizvodjacNaziv})
        Me.GWProizvodjaci.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GWProizvodjaci.GridControl = Me.GCProizvodjaci
        Me.GWProizvodjaci.Name = "GWProizvodjaci"
        Me.GWProizvodjaci.OptionsBehavior.FocusLeaveOnTab = True
        Me.GWProizvodjaci.OptionsNavigation.UseTabKey = False
        Me.GWProizvodjaci.OptionsView.ShowAutoFilterRow = True
        Me.GWProizvodjaci.OptionsView.ShowGroupPanel = False
        Me.GWProizvodjaci.OptionsView.ShowIndicator = False
        Me.GWProizvodjaci.OptionsView.ShowViewCaption = True
        '
        'col_Proizvodjac_Flag
        '
        Me.col_Proizvodjac_Flag.Caption = "MyFlag"
        Me.col_Proizvodjac_Flag.FieldName = "MyFlag"
        Me.col_Proizvodjac_Flag.Name = "col_Proizvodjac_Flag"
        Me.col_Proizvodjac_Flag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_Proizvodjac_Flag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_Proizvodjac_Flag.OptionsColumn.FixedWidth = True
        Me.col_Proizvodjac_Flag.OptionsColumn.ShowCaption = False
        Me.col_Proizvodjac_Flag.Width = 40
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
        'GCGrupe
        '
        Me.GCGrupe.Location = New System.Drawing.Point(407, 12)
        Me.GCGrupe.MainView = Me.GVGrupe
        Me.GCGrupe.Name = "GCGrupe"
        Me.GCGrupe.Size = New System.Drawing.Size(389, 275)
        Me.GCGrupe.TabIndex = 1
        Me.GCGrupe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVGrupe})
        '
        'GVGrupe
        '
        Me.GVGrupe.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_Grupa_Flag, Me.col_GrupaNaziv, Me.col_KategorijaNaziv, Me.col_GrupaID})
        Me.GVGrupe.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVGrupe.GridControl = Me.GCGrupe
        Me.GVGrupe.Name = "GVGrupe"
        Me.GVGrupe.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVGrupe.OptionsNavigation.UseTabKey = False
        Me.GVGrupe.OptionsView.ShowAutoFilterRow = True
        Me.GVGrupe.OptionsView.ShowGroupPanel = False
        Me.GVGrupe.OptionsView.ShowIndicator = False
        Me.GVGrupe.OptionsView.ShowViewCaption = True
        '
        'col_Grupa_Flag
        '
        Me.col_Grupa_Flag.Caption = "MyFlag"
        Me.col_Grupa_Flag.FieldName = "MyFlag"
        Me.col_Grupa_Flag.Name = "col_Grupa_Flag"
        Me.col_Grupa_Flag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_Grupa_Flag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_Grupa_Flag.OptionsColumn.FixedWidth = True
        Me.col_Grupa_Flag.OptionsColumn.ShowCaption = False
        Me.col_Grupa_Flag.Width = 40
        '
        'col_GrupaNaziv
        '
        Me.col_GrupaNaziv.FieldName = "AGP_NAZIV"
        Me.col_GrupaNaziv.Name = "col_GrupaNaziv"
        Me.col_GrupaNaziv.OptionsColumn.AllowEdit = False
        Me.col_GrupaNaziv.OptionsColumn.AllowFocus = False
        Me.col_GrupaNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_GrupaNaziv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_GrupaNaziv.OptionsColumn.FixedWidth = True
        Me.col_GrupaNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_GrupaNaziv.Visible = True
        Me.col_GrupaNaziv.VisibleIndex = 0
        Me.col_GrupaNaziv.Width = 249
        '
        'col_KategorijaNaziv
        '
        Me.col_KategorijaNaziv.FieldName = "AGP_KATEGORIJA"
        Me.col_KategorijaNaziv.Name = "col_KategorijaNaziv"
        Me.col_KategorijaNaziv.OptionsColumn.AllowEdit = False
        Me.col_KategorijaNaziv.OptionsColumn.AllowFocus = False
        Me.col_KategorijaNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_KategorijaNaziv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_KategorijaNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_KategorijaNaziv.Visible = True
        Me.col_KategorijaNaziv.VisibleIndex = 1
        Me.col_KategorijaNaziv.Width = 307
        '
        'col_GrupaID
        '
        Me.col_GrupaID.FieldName = "AGP_ID"
        Me.col_GrupaID.Name = "col_GrupaID"
        Me.col_GrupaID.OptionsColumn.AllowEdit = False
        Me.col_GrupaID.OptionsColumn.AllowFocus = False
        Me.col_GrupaID.OptionsColumn.ShowInCustomizationForm = False
        Me.col_GrupaID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'GCMarka
        '
        Me.GCMarka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCMarka.Location = New System.Drawing.Point(802, 12)
        Me.GCMarka.MainView = Me.GVMarka
        Me.GCMarka.Name = "GCMarka"
        Me.GCMarka.Size = New System.Drawing.Size(338, 275)
        Me.GCMarka.TabIndex = 2
        Me.GCMarka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVMarka})
        '
        'GVMarka
        '
        Me.GVMarka.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMarka_Flag, Me.col_ART_MARKA})
        Me.GVMarka.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVMarka.GridControl = Me.GCMarka
        Me.GVMarka.Name = "GVMarka"
        Me.GVMarka.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVMarka.OptionsNavigation.UseTabKey = False
        Me.GVMarka.OptionsView.ShowAutoFilterRow = True
        Me.GVMarka.OptionsView.ShowGroupPanel = False
        Me.GVMarka.OptionsView.ShowIndicator = False
        Me.GVMarka.OptionsView.ShowViewCaption = True
        '
        'colMarka_Flag
        '
        Me.colMarka_Flag.Caption = "MyFlag"
        Me.colMarka_Flag.FieldName = "MyFlag"
        Me.colMarka_Flag.Name = "colMarka_Flag"
        Me.colMarka_Flag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colMarka_Flag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colMarka_Flag.OptionsColumn.FixedWidth = True
        Me.colMarka_Flag.OptionsColumn.ShowCaption = False
        Me.colMarka_Flag.Width = 40
        '
        'col_ART_MARKA
        '
        Me.col_ART_MARKA.FieldName = "ART_MARKA"
        Me.col_ART_MARKA.Name = "col_ART_MARKA"
        Me.col_ART_MARKA.OptionsColumn.AllowEdit = False
        Me.col_ART_MARKA.OptionsColumn.AllowFocus = False
        Me.col_ART_MARKA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ART_MARKA.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ART_MARKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_ART_MARKA.Visible = True
        Me.col_ART_MARKA.VisibleIndex = 0
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 592)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Appearance.Options.UseTextOptions = True
        Me.btnNext.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnNext.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNext.Location = New System.Drawing.Point(1044, 592)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(96, 32)
        Me.btnNext.TabIndex = 5
        Me.btnNext.Text = "next"
        '
        'pnlStavke
        '
        Me.pnlStavke.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlStavke.Controls.Add(Me.lbnKatBr)
        Me.pnlStavke.Controls.Add(Me.lbnSifra)
        Me.pnlStavke.Controls.Add(Me.lbnDatumZadnje)
        Me.pnlStavke.Controls.Add(Me.lblDatumZadnje)
        Me.pnlStavke.Controls.Add(Me.lbnKolNeisporuceno)
        Me.pnlStavke.Controls.Add(Me.lblKolNeisporuceno)
        Me.pnlStavke.Controls.Add(Me.GCZamjenski)
        Me.pnlStavke.Controls.Add(Me.GCSkladista)
        Me.pnlStavke.Controls.Add(Me.memoInfoArtikla)
        Me.pnlStavke.Controls.Add(Me.ceKolicina)
        Me.pnlStavke.Controls.Add(Me.lblKolicina)
        Me.pnlStavke.Controls.Add(Me.lbnNaziv)
        Me.pnlStavke.Controls.Add(Me.GCArtikli)
        Me.pnlStavke.Location = New System.Drawing.Point(12, 12)
        Me.pnlStavke.Name = "pnlStavke"
        Me.pnlStavke.Size = New System.Drawing.Size(1128, 574)
        Me.pnlStavke.TabIndex = 28
        Me.pnlStavke.Visible = False
        '
        'lbnKatBr
        '
        Me.lbnKatBr.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnKatBr.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKatBr.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnKatBr.Appearance.Options.UseBackColor = True
        Me.lbnKatBr.Appearance.Options.UseFont = True
        Me.lbnKatBr.Appearance.Options.UseForeColor = True
        Me.lbnKatBr.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnKatBr.Location = New System.Drawing.Point(136, 267)
        Me.lbnKatBr.Name = "lbnKatBr"
        Me.lbnKatBr.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbnKatBr.Size = New System.Drawing.Size(143, 26)
        Me.lbnKatBr.TabIndex = 64
        Me.lbnKatBr.Text = "lbnKatBr"
        '
        'lbnSifra
        '
        Me.lbnSifra.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnSifra.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnSifra.Appearance.Options.UseBackColor = True
        Me.lbnSifra.Appearance.Options.UseFont = True
        Me.lbnSifra.Appearance.Options.UseForeColor = True
        Me.lbnSifra.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnSifra.Location = New System.Drawing.Point(5, 267)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbnSifra.Size = New System.Drawing.Size(125, 26)
        Me.lbnSifra.TabIndex = 63
        Me.lbnSifra.Text = "lbnSifra"
        '
        'lbnDatumZadnje
        '
        Me.lbnDatumZadnje.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnDatumZadnje.Appearance.Options.UseFont = True
        Me.lbnDatumZadnje.Appearance.Options.UseTextOptions = True
        Me.lbnDatumZadnje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnDatumZadnje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnDatumZadnje.Location = New System.Drawing.Point(386, 216)
        Me.lbnDatumZadnje.Name = "lbnDatumZadnje"
        Me.lbnDatumZadnje.Size = New System.Drawing.Size(137, 21)
        Me.lbnDatumZadnje.TabIndex = 62
        Me.lbnDatumZadnje.Text = "lbnDatumZadnje"
        '
        'lblDatumZadnje
        '
        Me.lblDatumZadnje.Location = New System.Drawing.Point(247, 220)
        Me.lblDatumZadnje.Name = "lblDatumZadnje"
        Me.lblDatumZadnje.Size = New System.Drawing.Size(74, 13)
        Me.lblDatumZadnje.TabIndex = 61
        Me.lblDatumZadnje.Text = "lblDatumZadnje"
        '
        'lbnKolNeisporuceno
        '
        Me.lbnKolNeisporuceno.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKolNeisporuceno.Appearance.Options.UseFont = True
        Me.lbnKolNeisporuceno.Appearance.Options.UseTextOptions = True
        Me.lbnKolNeisporuceno.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnKolNeisporuceno.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnKolNeisporuceno.Location = New System.Drawing.Point(386, 240)
        Me.lbnKolNeisporuceno.Name = "lbnKolNeisporuceno"
        Me.lbnKolNeisporuceno.Size = New System.Drawing.Size(137, 21)
        Me.lbnKolNeisporuceno.TabIndex = 60
        Me.lbnKolNeisporuceno.Text = "lbnKolNeisporuceno"
        '
        'lblKolNeisporuceno
        '
        Me.lblKolNeisporuceno.Location = New System.Drawing.Point(247, 244)
        Me.lblKolNeisporuceno.Name = "lblKolNeisporuceno"
        Me.lblKolNeisporuceno.Size = New System.Drawing.Size(89, 13)
        Me.lblKolNeisporuceno.TabIndex = 59
        Me.lblKolNeisporuceno.Text = "lblKolNeisporuceno"
        '
        'GCZamjenski
        '
        Me.GCZamjenski.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZamjenski.Location = New System.Drawing.Point(529, 427)
        Me.GCZamjenski.MainView = Me.GVZamjenski
        Me.GCZamjenski.Name = "GCZamjenski"
        Me.GCZamjenski.Size = New System.Drawing.Size(594, 142)
        Me.GCZamjenski.TabIndex = 7
        Me.GCZamjenski.TabStop = False
        Me.GCZamjenski.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZamjenski})
        '
        'GVZamjenski
        '
        Me.GVZamjenski.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSIFRAZamjenski, Me.colART_KATBRZamjenski, Me.colNAZIVZamjenski, Me.colSTANJEZamjenski, Me.colZAMJENSKAGRUPA, Me.colSKC_NCZamjenski, Me.colSKC_CIJENABEZZamjenski, Me.colGRUPAUZamjenskim})
        Me.GVZamjenski.GridControl = Me.GCZamjenski
        Me.GVZamjenski.Name = "GVZamjenski"
        Me.GVZamjenski.OptionsFilter.AllowFilterEditor = False
        Me.GVZamjenski.OptionsNavigation.UseTabKey = False
        Me.GVZamjenski.OptionsView.ShowGroupPanel = False
        Me.GVZamjenski.OptionsView.ShowIndicator = False
        Me.GVZamjenski.OptionsView.ShowViewCaption = True
        '
        'colSIFRAZamjenski
        '
        Me.colSIFRAZamjenski.FieldName = "SIFRA"
        Me.colSIFRAZamjenski.Name = "colSIFRAZamjenski"
        Me.colSIFRAZamjenski.OptionsColumn.AllowEdit = False
        Me.colSIFRAZamjenski.OptionsColumn.AllowFocus = False
        Me.colSIFRAZamjenski.Visible = True
        Me.colSIFRAZamjenski.VisibleIndex = 0
        Me.colSIFRAZamjenski.Width = 80
        '
        'colART_KATBRZamjenski
        '
        Me.colART_KATBRZamjenski.FieldName = "ART_KATBR"
        Me.colART_KATBRZamjenski.Name = "colART_KATBRZamjenski"
        Me.colART_KATBRZamjenski.OptionsColumn.AllowEdit = False
        Me.colART_KATBRZamjenski.OptionsColumn.AllowFocus = False
        Me.colART_KATBRZamjenski.Visible = True
        Me.colART_KATBRZamjenski.VisibleIndex = 1
        Me.colART_KATBRZamjenski.Width = 90
        '
        'colNAZIVZamjenski
        '
        Me.colNAZIVZamjenski.FieldName = "NAZIV"
        Me.colNAZIVZamjenski.Name = "colNAZIVZamjenski"
        Me.colNAZIVZamjenski.OptionsColumn.AllowEdit = False
        Me.colNAZIVZamjenski.OptionsColumn.AllowFocus = False
        Me.colNAZIVZamjenski.Visible = True
        Me.colNAZIVZamjenski.VisibleIndex = 2
        Me.colNAZIVZamjenski.Width = 250
        '
        'colSTANJEZamjenski
        '
        Me.colSTANJEZamjenski.AppearanceHeader.Options.UseTextOptions = True
        Me.colSTANJEZamjenski.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSTANJEZamjenski.DisplayFormat.FormatString = "n2"
        Me.colSTANJEZamjenski.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTANJEZamjenski.FieldName = "STANJE"
        Me.colSTANJEZamjenski.Name = "colSTANJEZamjenski"
        Me.colSTANJEZamjenski.OptionsColumn.AllowEdit = False
        Me.colSTANJEZamjenski.OptionsColumn.AllowFocus = False
        Me.colSTANJEZamjenski.Visible = True
        Me.colSTANJEZamjenski.VisibleIndex = 3
        Me.colSTANJEZamjenski.Width = 115
        '
        'colZAMJENSKAGRUPA
        '
        Me.colZAMJENSKAGRUPA.FieldName = "ZAMJENSKAGRUPA"
        Me.colZAMJENSKAGRUPA.Name = "colZAMJENSKAGRUPA"
        Me.colZAMJENSKAGRUPA.OptionsColumn.AllowEdit = False
        Me.colZAMJENSKAGRUPA.OptionsColumn.AllowFocus = False
        '
        'colSKC_NCZamjenski
        '
        Me.colSKC_NCZamjenski.DisplayFormat.FormatString = "n2"
        Me.colSKC_NCZamjenski.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_NCZamjenski.FieldName = "SKC_NC"
        Me.colSKC_NCZamjenski.Name = "colSKC_NCZamjenski"
        Me.colSKC_NCZamjenski.OptionsColumn.AllowEdit = False
        Me.colSKC_NCZamjenski.OptionsColumn.AllowFocus = False
        Me.colSKC_NCZamjenski.Visible = True
        Me.colSKC_NCZamjenski.VisibleIndex = 4
        '
        'colSKC_CIJENABEZZamjenski
        '
        Me.colSKC_CIJENABEZZamjenski.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENABEZZamjenski.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENABEZZamjenski.FieldName = "SKC_CIJENABEZ"
        Me.colSKC_CIJENABEZZamjenski.Name = "colSKC_CIJENABEZZamjenski"
        Me.colSKC_CIJENABEZZamjenski.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENABEZZamjenski.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENABEZZamjenski.Visible = True
        Me.colSKC_CIJENABEZZamjenski.VisibleIndex = 5
        '
        'colGRUPAUZamjenskim
        '
        Me.colGRUPAUZamjenskim.FieldName = "GRUPA"
        Me.colGRUPAUZamjenskim.Name = "colGRUPAUZamjenskim"
        Me.colGRUPAUZamjenskim.OptionsColumn.AllowEdit = False
        Me.colGRUPAUZamjenskim.OptionsColumn.AllowFocus = False
        Me.colGRUPAUZamjenskim.Visible = True
        Me.colGRUPAUZamjenskim.VisibleIndex = 6
        '
        'GCSkladista
        '
        Me.GCSkladista.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSkladista.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GCSkladista.Location = New System.Drawing.Point(529, 299)
        Me.GCSkladista.MainView = Me.GVSkladista
        Me.GCSkladista.Name = "GCSkladista"
        Me.GCSkladista.Size = New System.Drawing.Size(594, 124)
        Me.GCSkladista.TabIndex = 6
        Me.GCSkladista.TabStop = False
        Me.GCSkladista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSkladista})
        '
        'GVSkladista
        '
        Me.GVSkladista.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GVSkladista.Appearance.HeaderPanel.Options.UseFont = True
        Me.GVSkladista.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GVSkladista.Appearance.Row.Options.UseFont = True
        Me.GVSkladista.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRASPOLOZIVO, Me.colSKLADISTE, Me.colStanje, Me.colUlazi, Me.colPREDRACUNI, Me.colIZLAZI, Me.colRMS_SIFRAStanja})
        Me.GVSkladista.GridControl = Me.GCSkladista
        Me.GVSkladista.Name = "GVSkladista"
        Me.GVSkladista.OptionsFilter.AllowFilterEditor = False
        Me.GVSkladista.OptionsNavigation.UseTabKey = False
        Me.GVSkladista.OptionsView.ShowGroupPanel = False
        Me.GVSkladista.OptionsView.ShowIndicator = False
        '
        'colRASPOLOZIVO
        '
        Me.colRASPOLOZIVO.AppearanceHeader.Options.UseTextOptions = True
        Me.colRASPOLOZIVO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRASPOLOZIVO.Caption = "RASPOLOZIVO"
        Me.colRASPOLOZIVO.DisplayFormat.FormatString = "n2"
        Me.colRASPOLOZIVO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRASPOLOZIVO.FieldName = "RASPOLOZIVO"
        Me.colRASPOLOZIVO.Name = "colRASPOLOZIVO"
        Me.colRASPOLOZIVO.OptionsColumn.AllowEdit = False
        Me.colRASPOLOZIVO.OptionsColumn.AllowFocus = False
        Me.colRASPOLOZIVO.OptionsColumn.AllowMove = False
        Me.colRASPOLOZIVO.OptionsColumn.AllowSize = False
        Me.colRASPOLOZIVO.Visible = True
        Me.colRASPOLOZIVO.VisibleIndex = 0
        '
        'colSKLADISTE
        '
        Me.colSKLADISTE.Caption = "SKLADISTE"
        Me.colSKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colSKLADISTE.Name = "colSKLADISTE"
        Me.colSKLADISTE.OptionsColumn.AllowEdit = False
        Me.colSKLADISTE.OptionsColumn.AllowFocus = False
        Me.colSKLADISTE.OptionsColumn.AllowMove = False
        Me.colSKLADISTE.OptionsColumn.AllowSize = False
        Me.colSKLADISTE.Visible = True
        Me.colSKLADISTE.VisibleIndex = 1
        '
        'colStanje
        '
        Me.colStanje.AppearanceHeader.Options.UseTextOptions = True
        Me.colStanje.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colStanje.Caption = "Stanje"
        Me.colStanje.DisplayFormat.FormatString = "n2"
        Me.colStanje.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colStanje.FieldName = "STANJE"
        Me.colStanje.Name = "colStanje"
        Me.colStanje.OptionsColumn.AllowEdit = False
        Me.colStanje.OptionsColumn.AllowFocus = False
        Me.colStanje.OptionsColumn.AllowMove = False
        Me.colStanje.OptionsColumn.AllowSize = False
        Me.colStanje.Visible = True
        Me.colStanje.VisibleIndex = 2
        '
        'colUlazi
        '
        Me.colUlazi.AppearanceHeader.Options.UseTextOptions = True
        Me.colUlazi.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUlazi.Caption = "Ulazi"
        Me.colUlazi.DisplayFormat.FormatString = "n2"
        Me.colUlazi.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUlazi.FieldName = "ULAZI"
        Me.colUlazi.Name = "colUlazi"
        Me.colUlazi.OptionsColumn.AllowEdit = False
        Me.colUlazi.OptionsColumn.AllowFocus = False
        Me.colUlazi.OptionsColumn.AllowMove = False
        Me.colUlazi.OptionsColumn.AllowSize = False
        Me.colUlazi.Visible = True
        Me.colUlazi.VisibleIndex = 3
        '
        'colPREDRACUNI
        '
        Me.colPREDRACUNI.AppearanceHeader.Options.UseTextOptions = True
        Me.colPREDRACUNI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPREDRACUNI.Caption = "PREDRACUNI"
        Me.colPREDRACUNI.DisplayFormat.FormatString = "n2"
        Me.colPREDRACUNI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPREDRACUNI.FieldName = "PREDRACUNI"
        Me.colPREDRACUNI.Name = "colPREDRACUNI"
        Me.colPREDRACUNI.OptionsColumn.AllowEdit = False
        Me.colPREDRACUNI.OptionsColumn.AllowFocus = False
        Me.colPREDRACUNI.OptionsColumn.AllowMove = False
        Me.colPREDRACUNI.OptionsColumn.AllowSize = False
        Me.colPREDRACUNI.Visible = True
        Me.colPREDRACUNI.VisibleIndex = 4
        '
        'colIZLAZI
        '
        Me.colIZLAZI.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZLAZI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZLAZI.Caption = "IZLAZI"
        Me.colIZLAZI.DisplayFormat.FormatString = "n2"
        Me.colIZLAZI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZLAZI.FieldName = "IZLAZI"
        Me.colIZLAZI.Name = "colIZLAZI"
        Me.colIZLAZI.OptionsColumn.AllowEdit = False
        Me.colIZLAZI.OptionsColumn.AllowFocus = False
        Me.colIZLAZI.OptionsColumn.AllowMove = False
        Me.colIZLAZI.OptionsColumn.AllowSize = False
        Me.colIZLAZI.Visible = True
        Me.colIZLAZI.VisibleIndex = 5
        '
        'colRMS_SIFRAStanja
        '
        Me.colRMS_SIFRAStanja.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRAStanja.Name = "colRMS_SIFRAStanja"
        Me.colRMS_SIFRAStanja.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRAStanja.OptionsColumn.AllowFocus = False
        '
        'memoInfoArtikla
        '
        Me.memoInfoArtikla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.memoInfoArtikla.Location = New System.Drawing.Point(5, 299)
        Me.memoInfoArtikla.Name = "memoInfoArtikla"
        Me.memoInfoArtikla.Properties.Appearance.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.memoInfoArtikla.Properties.Appearance.Options.UseFont = True
        Me.memoInfoArtikla.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.memoInfoArtikla.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.memoInfoArtikla.Properties.ReadOnly = True
        Me.memoInfoArtikla.Size = New System.Drawing.Size(518, 270)
        Me.memoInfoArtikla.TabIndex = 5
        Me.memoInfoArtikla.TabStop = False
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(386, 188)
        Me.ceKolicina.Name = "ceKolicina"
        Me.ceKolicina.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKolicina.Properties.Appearance.Options.UseFont = True
        Me.ceKolicina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKolicina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicina.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.Mask.EditMask = "n2"
        Me.ceKolicina.Properties.Precision = 2
        Me.ceKolicina.Size = New System.Drawing.Size(137, 22)
        Me.ceKolicina.TabIndex = 4
        '
        'lblKolicina
        '
        Me.lblKolicina.Location = New System.Drawing.Point(247, 191)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(45, 13)
        Me.lblKolicina.TabIndex = 3
        Me.lblKolicina.Text = "lblKolicina"
        '
        'lbnNaziv
        '
        Me.lbnNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnNaziv.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnNaziv.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnNaziv.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnNaziv.Appearance.Options.UseBackColor = True
        Me.lbnNaziv.Appearance.Options.UseFont = True
        Me.lbnNaziv.Appearance.Options.UseForeColor = True
        Me.lbnNaziv.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbnNaziv.Location = New System.Drawing.Point(285, 267)
        Me.lbnNaziv.Name = "lbnNaziv"
        Me.lbnNaziv.Padding = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbnNaziv.Size = New System.Drawing.Size(838, 26)
        Me.lbnNaziv.TabIndex = 58
        Me.lbnNaziv.Text = "lbnNaziv"
        '
        'GCArtikli
        '
        Me.GCArtikli.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCArtikli.Location = New System.Drawing.Point(5, 5)
        Me.GCArtikli.MainView = Me.GVArtikli
        Me.GCArtikli.Name = "GCArtikli"
        Me.GCArtikli.Size = New System.Drawing.Size(1118, 177)
        Me.GCArtikli.TabIndex = 0
        Me.GCArtikli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVArtikli})
        '
        'GVArtikli
        '
        Me.GVArtikli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colART_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colRMS_IZLAZ, Me.colSKC_FC, Me.colSKC_FV, Me.colSKC_NC, Me.colSKC_CIJENABEZ, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colART_ZAMJENSKI, Me.colART_ORGBROJ, Me.colART_MARKA, Me.colART_RANG, Me.colART_BREND, Me.colART_JM, Me.colPRODAJA, Me.colRASPOLOZIVO2})
        Me.GVArtikli.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVArtikli.GridControl = Me.GCArtikli
        Me.GVArtikli.Name = "GVArtikli"
        Me.GVArtikli.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVArtikli.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVArtikli.OptionsNavigation.UseTabKey = False
        Me.GVArtikli.OptionsView.ShowAutoFilterRow = True
        Me.GVArtikli.OptionsView.ShowFooter = True
        Me.GVArtikli.OptionsView.ShowGroupPanel = False
        '
        'colART_SIFRA
        '
        Me.colART_SIFRA.FieldName = "ART_SIFRA"
        Me.colART_SIFRA.Name = "colART_SIFRA"
        Me.colART_SIFRA.OptionsColumn.AllowEdit = False
        Me.colART_SIFRA.OptionsColumn.AllowFocus = False
        Me.colART_SIFRA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colART_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_SIFRA.Visible = True
        Me.colART_SIFRA.VisibleIndex = 0
        Me.colART_SIFRA.Width = 57
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_KATBR.Visible = True
        Me.colART_KATBR.VisibleIndex = 1
        Me.colART_KATBR.Width = 66
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 2
        Me.colART_NAZIV.Width = 165
        '
        'colRMS_IZLAZ
        '
        Me.colRMS_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZ.FieldName = "RMS_IZLAZ"
        Me.colRMS_IZLAZ.Name = "colRMS_IZLAZ"
        Me.colRMS_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.VisibleIndex = 3
        Me.colRMS_IZLAZ.Width = 62
        '
        'colSKC_FC
        '
        Me.colSKC_FC.DisplayFormat.FormatString = "n2"
        Me.colSKC_FC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_FC.FieldName = "SKC_FC"
        Me.colSKC_FC.Name = "colSKC_FC"
        Me.colSKC_FC.OptionsColumn.AllowEdit = False
        Me.colSKC_FC.OptionsColumn.AllowFocus = False
        Me.colSKC_FC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_FC.Tag = CType(0D, Decimal)
        Me.colSKC_FC.Visible = True
        Me.colSKC_FC.VisibleIndex = 4
        Me.colSKC_FC.Width = 58
        '
        'colSKC_FV
        '
        Me.colSKC_FV.DisplayFormat.FormatString = "n2"
        Me.colSKC_FV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_FV.FieldName = "SKC_FV"
        Me.colSKC_FV.Name = "colSKC_FV"
        Me.colSKC_FV.OptionsColumn.AllowEdit = False
        Me.colSKC_FV.OptionsColumn.AllowFocus = False
        Me.colSKC_FV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_FV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SKC_FV", "{0:n2}", CType(0D, Decimal))})
        Me.colSKC_FV.Tag = CType(0D, Decimal)
        Me.colSKC_FV.Visible = True
        Me.colSKC_FV.VisibleIndex = 5
        Me.colSKC_FV.Width = 71
        '
        'colSKC_NC
        '
        Me.colSKC_NC.AppearanceHeader.Options.UseTextOptions = True
        Me.colSKC_NC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSKC_NC.DisplayFormat.FormatString = "n2"
        Me.colSKC_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_NC.FieldName = "SKC_NC"
        Me.colSKC_NC.Name = "colSKC_NC"
        Me.colSKC_NC.OptionsColumn.AllowEdit = False
        Me.colSKC_NC.OptionsColumn.AllowFocus = False
        Me.colSKC_NC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_NC.Visible = True
        Me.colSKC_NC.VisibleIndex = 6
        Me.colSKC_NC.Width = 56
        '
        'colSKC_CIJENABEZ
        '
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENABEZ.FieldName = "SKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.Name = "colSKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENABEZ.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENABEZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_CIJENABEZ.Visible = True
        Me.colSKC_CIJENABEZ.VisibleIndex = 7
        Me.colSKC_CIJENABEZ.Width = 56
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_GRUPA.Visible = True
        Me.colART_GRUPA.VisibleIndex = 8
        Me.colART_GRUPA.Width = 64
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_NAZIV.Visible = True
        Me.colAGP_NAZIV.VisibleIndex = 9
        Me.colAGP_NAZIV.Width = 83
        '
        'colART_ZAMJENSKI
        '
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_ZAMJENSKI.Visible = True
        Me.colART_ZAMJENSKI.VisibleIndex = 10
        Me.colART_ZAMJENSKI.Width = 59
        '
        'colART_ORGBROJ
        '
        Me.colART_ORGBROJ.FieldName = "ART_ORGBROJ"
        Me.colART_ORGBROJ.Name = "colART_ORGBROJ"
        Me.colART_ORGBROJ.OptionsColumn.AllowEdit = False
        Me.colART_ORGBROJ.OptionsColumn.AllowFocus = False
        Me.colART_ORGBROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_ORGBROJ.Visible = True
        Me.colART_ORGBROJ.VisibleIndex = 11
        Me.colART_ORGBROJ.Width = 86
        '
        'colART_MARKA
        '
        Me.colART_MARKA.FieldName = "ART_MARKA"
        Me.colART_MARKA.Name = "colART_MARKA"
        Me.colART_MARKA.OptionsColumn.AllowEdit = False
        Me.colART_MARKA.OptionsColumn.AllowFocus = False
        Me.colART_MARKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_MARKA.Visible = True
        Me.colART_MARKA.VisibleIndex = 12
        Me.colART_MARKA.Width = 64
        '
        'colART_RANG
        '
        Me.colART_RANG.FieldName = "ART_RANG"
        Me.colART_RANG.Name = "colART_RANG"
        Me.colART_RANG.OptionsColumn.AllowEdit = False
        Me.colART_RANG.OptionsColumn.AllowFocus = False
        Me.colART_RANG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_RANG.Visible = True
        Me.colART_RANG.VisibleIndex = 13
        Me.colART_RANG.Width = 64
        '
        'colART_BREND
        '
        Me.colART_BREND.FieldName = "ART_BREND"
        Me.colART_BREND.Name = "colART_BREND"
        Me.colART_BREND.OptionsColumn.AllowEdit = False
        Me.colART_BREND.OptionsColumn.AllowFocus = False
        Me.colART_BREND.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_BREND.Visible = True
        Me.colART_BREND.VisibleIndex = 14
        Me.colART_BREND.Width = 89
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPRODAJA
        '
        Me.colPRODAJA.FieldName = "PRODAJA"
        Me.colPRODAJA.Name = "colPRODAJA"
        Me.colPRODAJA.OptionsColumn.AllowEdit = False
        Me.colPRODAJA.OptionsColumn.AllowFocus = False
        Me.colPRODAJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPRODAJA.Visible = True
        Me.colPRODAJA.VisibleIndex = 15
        '
        'colRASPOLOZIVO2
        '
        Me.colRASPOLOZIVO2.FieldName = "RASPOLOZIVO"
        Me.colRASPOLOZIVO2.Name = "colRASPOLOZIVO2"
        Me.colRASPOLOZIVO2.OptionsColumn.AllowEdit = False
        Me.colRASPOLOZIVO2.OptionsColumn.AllowFocus = False
        Me.colRASPOLOZIVO2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRASPOLOZIVO2.Visible = True
        Me.colRASPOLOZIVO2.VisibleIndex = 16
        '
        'GCBrend
        '
        Me.GCBrend.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCBrend.Location = New System.Drawing.Point(12, 293)
        Me.GCBrend.MainView = Me.GVBrend
        Me.GCBrend.Name = "GCBrend"
        Me.GCBrend.Size = New System.Drawing.Size(389, 293)
        Me.GCBrend.TabIndex = 3
        Me.GCBrend.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVBrend})
        '
        'GVBrend
        '
        Me.GVBrend.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.col_ART_BREND})
        Me.GVBrend.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVBrend.GridControl = Me.GCBrend
        Me.GVBrend.Name = "GVBrend"
        Me.GVBrend.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVBrend.OptionsNavigation.UseTabKey = False
        Me.GVBrend.OptionsView.ShowAutoFilterRow = True
        Me.GVBrend.OptionsView.ShowGroupPanel = False
        Me.GVBrend.OptionsView.ShowIndicator = False
        Me.GVBrend.OptionsView.ShowViewCaption = True
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "MyFlag"
        Me.GridColumn1.FieldName = "MyFlag"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsColumn.FixedWidth = True
        Me.GridColumn1.OptionsColumn.ShowCaption = False
        Me.GridColumn1.Width = 40
        '
        'col_ART_BREND
        '
        Me.col_ART_BREND.FieldName = "ART_BREND"
        Me.col_ART_BREND.Name = "col_ART_BREND"
        Me.col_ART_BREND.OptionsColumn.AllowEdit = False
        Me.col_ART_BREND.OptionsColumn.AllowFocus = False
        Me.col_ART_BREND.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ART_BREND.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.col_ART_BREND.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_ART_BREND.Visible = True
        Me.col_ART_BREND.VisibleIndex = 0
        '
        'GCUvoznik
        '
        Me.GCUvoznik.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCUvoznik.Location = New System.Drawing.Point(411, 293)
        Me.GCUvoznik.MainView = Me.GVUvoznik
        Me.GCUvoznik.Name = "GCUvoznik"
        Me.GCUvoznik.Size = New System.Drawing.Size(389, 293)
        Me.GCUvoznik.TabIndex = 4
        Me.GCUvoznik.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVUvoznik})
        '
        'GVUvoznik
        '
        Me.GVUvoznik.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUvoznikFlag, Me.colUvoznikID, Me.colUvoznikNaziv})
        Me.GVUvoznik.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVUvoznik.GridControl = Me.GCUvoznik
        Me.GVUvoznik.Name = "GVUvoznik"
        Me.GVUvoznik.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVUvoznik.OptionsNavigation.UseTabKey = False
        Me.GVUvoznik.OptionsView.ShowAutoFilterRow = True
        Me.GVUvoznik.OptionsView.ShowGroupPanel = False
        Me.GVUvoznik.OptionsView.ShowIndicator = False
        Me.GVUvoznik.OptionsView.ShowViewCaption = True
        '
        'colUvoznikFlag
        '
        Me.colUvoznikFlag.Caption = "MyFlag"
        Me.colUvoznikFlag.FieldName = "MyFlag"
        Me.colUvoznikFlag.Name = "colUvoznikFlag"
        Me.colUvoznikFlag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colUvoznikFlag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colUvoznikFlag.OptionsColumn.FixedWidth = True
        Me.colUvoznikFlag.OptionsColumn.ShowCaption = False
        Me.colUvoznikFlag.Width = 40
        '
        'colUvoznikID
        '
        Me.colUvoznikID.FieldName = "P_SIFRA"
        Me.colUvoznikID.Name = "colUvoznikID"
        Me.colUvoznikID.OptionsColumn.AllowEdit = False
        Me.colUvoznikID.OptionsColumn.AllowFocus = False
        Me.colUvoznikID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colUvoznikID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colUvoznikID.OptionsColumn.FixedWidth = True
        Me.colUvoznikID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUvoznikID.Visible = True
        Me.colUvoznikID.VisibleIndex = 0
        Me.colUvoznikID.Width = 110
        '
        'colUvoznikNaziv
        '
        Me.colUvoznikNaziv.FieldName = "P_NAZIV"
        Me.colUvoznikNaziv.Name = "colUvoznikNaziv"
        Me.colUvoznikNaziv.OptionsColumn.AllowEdit = False
        Me.colUvoznikNaziv.OptionsColumn.AllowFocus = False
        Me.colUvoznikNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colUvoznikNaziv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colUvoznikNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colUvoznikNaziv.Visible = True
        Me.colUvoznikNaziv.VisibleIndex = 1
        Me.colUvoznikNaziv.Width = 277
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(113, 606)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 2
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 29
        '
        'NarudzbeDobavWizardStaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1152, 636)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.pnlStavke)
        Me.Controls.Add(Me.GCUvoznik)
        Me.Controls.Add(Me.GCBrend)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.GCMarka)
        Me.Controls.Add(Me.GCGrupe)
        Me.Controls.Add(Me.GCProizvodjaci)
        Me.IconOptions.Icon = CType(resources.GetObject("NarudzbeDobavWizardStaForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(900, 600)
        Me.Name = "NarudzbeDobavWizardStaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NarudzbeDobavWizardStaForm"
        CType(Me.GCProizvodjaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GWProizvodjaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCMarka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVMarka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlStavke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlStavke.ResumeLayout(False)
        Me.pnlStavke.PerformLayout()
        CType(Me.GCZamjenski, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVZamjenski, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoInfoArtikla.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCArtikli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVArtikli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCBrend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVBrend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCUvoznik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVUvoznik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
