<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NarudzbeDobavWizardZag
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NarudzbeDobavWizardZag))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOS_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnNovaZbirna = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDodajUNarudzbu = New DevExpress.XtraEditors.SimpleButton()
        Me.xTP2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnPregled = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOsvjeziKolicine = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZakljuciNarudzbu = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumAktivne = New DevExpress.XtraEditors.LabelControl()
        Me.lblAktivnaNarudzba = New DevExpress.XtraEditors.LabelControl()
        Me.btnArhiva = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNastaviZbirnu = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUkloniNarudzbuJednu = New DevExpress.XtraEditors.SimpleButton()
        Me.GCAktivna = New DevExpress.XtraGrid.GridControl()
        Me.GVAktivna = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERNAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NAPOMENA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        Me.xTP2.SuspendLayout()
        CType(Me.GCAktivna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVAktivna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTIP.Appearance.Options.UseBackColor = True
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseForeColor = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 80, 0)
        Me.lblTIP.Size = New System.Drawing.Size(1114, 56)
        Me.lblTIP.TabIndex = 5
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" & _
            "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" & _
            "ni plan kliknite na Print."
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZag.Location = New System.Drawing.Point(3, 46)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.Size = New System.Drawing.Size(1072, 448)
        Me.GCZag.TabIndex = 1
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colRMZ_SKLADISTE, Me.colSKL_NAZIV, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_VD, Me.colRMZ_KNJIZENO, Me.colRMZ_POS_STATUS, Me.colPOS_STATUS, Me.colPARTNERNAZIV, Me.colRMZ_NAPOMENA})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsFilter.AllowFilterEditor = False
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowGroupPanel = False
        Me.GVZag.OptionsView.ShowIndicator = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DATDOK, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.MinWidth = 75
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_SKLADISTE.Width = 106
        '
        'colSKL_NAZIV
        '
        Me.colSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.colSKL_NAZIV.Name = "colSKL_NAZIV"
        Me.colSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSKL_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKL_NAZIV.Visible = True
        Me.colSKL_NAZIV.VisibleIndex = 0
        Me.colSKL_NAZIV.Width = 212
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DOK.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 1
        Me.colRMZ_DOK.Width = 87
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 2
        Me.colRMZ_DATDOK.Width = 90
        '
        'colRMZ_VD
        '
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_KNJIZENO
        '
        Me.colRMZ_KNJIZENO.FieldName = "RMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.Name = "colRMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowEdit = False
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowFocus = False
        Me.colRMZ_KNJIZENO.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_POS_STATUS
        '
        Me.colRMZ_POS_STATUS.FieldName = "RMZ_POS_STATUS"
        Me.colRMZ_POS_STATUS.Name = "colRMZ_POS_STATUS"
        Me.colRMZ_POS_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_STATUS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colPOS_STATUS
        '
        Me.colPOS_STATUS.FieldName = "POS_STATUS"
        Me.colPOS_STATUS.Name = "colPOS_STATUS"
        Me.colPOS_STATUS.OptionsColumn.AllowEdit = False
        Me.colPOS_STATUS.OptionsColumn.AllowFocus = False
        Me.colPOS_STATUS.Width = 114
        '
        'colPARTNERNAZIV
        '
        Me.colPARTNERNAZIV.FieldName = "PARTNERNAZIV"
        Me.colPARTNERNAZIV.Name = "colPARTNERNAZIV"
        Me.colPARTNERNAZIV.OptionsColumn.AllowEdit = False
        Me.colPARTNERNAZIV.OptionsColumn.AllowFocus = False
        Me.colPARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNERNAZIV.Visible = True
        Me.colPARTNERNAZIV.VisibleIndex = 3
        Me.colPARTNERNAZIV.Width = 246
        '
        'colRMZ_NAPOMENA
        '
        Me.colRMZ_NAPOMENA.FieldName = "RMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.Name = "colRMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_NAPOMENA.Visible = True
        Me.colRMZ_NAPOMENA.VisibleIndex = 4
        Me.colRMZ_NAPOMENA.Width = 247
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(12, 62)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(1083, 520)
        Me.xTC.TabIndex = 7
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1, Me.xTP2})
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.btnNovaZbirna)
        Me.xTP1.Controls.Add(Me.btnDodajUNarudzbu)
        Me.xTP1.Controls.Add(Me.GCZag)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(1081, 495)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'btnNovaZbirna
        '
        Me.btnNovaZbirna.Location = New System.Drawing.Point(173, 8)
        Me.btnNovaZbirna.Name = "btnNovaZbirna"
        Me.btnNovaZbirna.Size = New System.Drawing.Size(153, 32)
        Me.btnNovaZbirna.TabIndex = 2
        Me.btnNovaZbirna.Text = "nova zbirna"
        '
        'btnDodajUNarudzbu
        '
        Me.btnDodajUNarudzbu.Location = New System.Drawing.Point(14, 8)
        Me.btnDodajUNarudzbu.Name = "btnDodajUNarudzbu"
        Me.btnDodajUNarudzbu.Size = New System.Drawing.Size(153, 32)
        Me.btnDodajUNarudzbu.TabIndex = 0
        Me.btnDodajUNarudzbu.Text = "dodajii"
        '
        'xTP2
        '
        Me.xTP2.Controls.Add(Me.btnPregled)
        Me.xTP2.Controls.Add(Me.btnOsvjeziKolicine)
        Me.xTP2.Controls.Add(Me.btnZakljuciNarudzbu)
        Me.xTP2.Controls.Add(Me.lblCode)
        Me.xTP2.Controls.Add(Me.lblDatumAktivne)
        Me.xTP2.Controls.Add(Me.lblAktivnaNarudzba)
        Me.xTP2.Controls.Add(Me.btnArhiva)
        Me.xTP2.Controls.Add(Me.btnNastaviZbirnu)
        Me.xTP2.Controls.Add(Me.btnUkloniNarudzbuJednu)
        Me.xTP2.Controls.Add(Me.GCAktivna)
        Me.xTP2.Name = "xTP2"
        Me.xTP2.Size = New System.Drawing.Size(1081, 495)
        Me.xTP2.Text = "XtraTabPage2"
        '
        'btnPregled
        '
        Me.btnPregled.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPregled.Location = New System.Drawing.Point(625, 8)
        Me.btnPregled.Name = "btnPregled"
        Me.btnPregled.Size = New System.Drawing.Size(142, 32)
        Me.btnPregled.TabIndex = 3
        Me.btnPregled.Text = "pregled po dobavljacima"
        '
        'btnOsvjeziKolicine
        '
        Me.btnOsvjeziKolicine.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjeziKolicine.Location = New System.Drawing.Point(329, 8)
        Me.btnOsvjeziKolicine.Name = "btnOsvjeziKolicine"
        Me.btnOsvjeziKolicine.Size = New System.Drawing.Size(142, 32)
        Me.btnOsvjeziKolicine.TabIndex = 1
        Me.btnOsvjeziKolicine.Text = "btnOsvjeziKolicine"
        '
        'btnZakljuciNarudzbu
        '
        Me.btnZakljuciNarudzbu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZakljuciNarudzbu.Location = New System.Drawing.Point(773, 8)
        Me.btnZakljuciNarudzbu.Name = "btnZakljuciNarudzbu"
        Me.btnZakljuciNarudzbu.Size = New System.Drawing.Size(142, 32)
        Me.btnZakljuciNarudzbu.TabIndex = 4
        Me.btnZakljuciNarudzbu.Text = "zakljuci narudzbu"
        '
        'lblCode
        '
        Me.lblCode.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblCode.Appearance.Options.UseBackColor = True
        Me.lblCode.Location = New System.Drawing.Point(276, 3)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(35, 13)
        Me.lblCode.TabIndex = 7
        Me.lblCode.Text = "lblCode"
        Me.lblCode.Visible = False
        '
        'lblDatumAktivne
        '
        Me.lblDatumAktivne.Location = New System.Drawing.Point(164, 27)
        Me.lblDatumAktivne.Name = "lblDatumAktivne"
        Me.lblDatumAktivne.Size = New System.Drawing.Size(77, 13)
        Me.lblDatumAktivne.TabIndex = 6
        Me.lblDatumAktivne.Text = "lblDatumAktivne"
        '
        'lblAktivnaNarudzba
        '
        Me.lblAktivnaNarudzba.Location = New System.Drawing.Point(164, 8)
        Me.lblAktivnaNarudzba.Name = "lblAktivnaNarudzba"
        Me.lblAktivnaNarudzba.Size = New System.Drawing.Size(92, 13)
        Me.lblAktivnaNarudzba.TabIndex = 5
        Me.lblAktivnaNarudzba.Text = "lblAktivnaNarudzba"
        '
        'btnArhiva
        '
        Me.btnArhiva.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnArhiva.Location = New System.Drawing.Point(921, 8)
        Me.btnArhiva.Name = "btnArhiva"
        Me.btnArhiva.Size = New System.Drawing.Size(142, 32)
        Me.btnArhiva.TabIndex = 5
        Me.btnArhiva.Text = "arhiva"
        '
        'btnNastaviZbirnu
        '
        Me.btnNastaviZbirnu.Location = New System.Drawing.Point(16, 8)
        Me.btnNastaviZbirnu.Name = "btnNastaviZbirnu"
        Me.btnNastaviZbirnu.Size = New System.Drawing.Size(142, 32)
        Me.btnNastaviZbirnu.TabIndex = 0
        Me.btnNastaviZbirnu.Text = "nastavi zbirnu"
        '
        'btnUkloniNarudzbuJednu
        '
        Me.btnUkloniNarudzbuJednu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUkloniNarudzbuJednu.Location = New System.Drawing.Point(477, 8)
        Me.btnUkloniNarudzbuJednu.Name = "btnUkloniNarudzbuJednu"
        Me.btnUkloniNarudzbuJednu.Size = New System.Drawing.Size(142, 32)
        Me.btnUkloniNarudzbuJednu.TabIndex = 2
        Me.btnUkloniNarudzbuJednu.Text = "ukloni selektovanu"
        '
        'GCAktivna
        '
        Me.GCAktivna.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCAktivna.Location = New System.Drawing.Point(3, 46)
        Me.GCAktivna.MainView = Me.GVAktivna
        Me.GCAktivna.Name = "GCAktivna"
        Me.GCAktivna.Size = New System.Drawing.Size(1072, 448)
        Me.GCAktivna.TabIndex = 6
        Me.GCAktivna.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVAktivna})
        '
        'GVAktivna
        '
        Me.GVAktivna.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID2, Me.colRMZ_SKLADISTE2, Me.colSKL_NAZIV2, Me.colRMZ_DOK2, Me.colRMZ_DATDOK2, Me.colPARTNERNAZIV2, Me.colRMZ_NAPOMENA2})
        Me.GVAktivna.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVAktivna.GridControl = Me.GCAktivna
        Me.GVAktivna.Name = "GVAktivna"
        Me.GVAktivna.OptionsLayout.StoreAllOptions = True
        Me.GVAktivna.OptionsLayout.StoreAppearance = True
        Me.GVAktivna.OptionsNavigation.UseTabKey = False
        Me.GVAktivna.OptionsView.ShowGroupPanel = False
        Me.GVAktivna.OptionsView.ShowIndicator = False
        Me.GVAktivna.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DATDOK2, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colRMZ_ID2
        '
        Me.colRMZ_ID2.FieldName = "RMZ_ID"
        Me.colRMZ_ID2.Name = "colRMZ_ID2"
        Me.colRMZ_ID2.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID2.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID2.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_SKLADISTE2
        '
        Me.colRMZ_SKLADISTE2.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE2.MinWidth = 75
        Me.colRMZ_SKLADISTE2.Name = "colRMZ_SKLADISTE2"
        Me.colRMZ_SKLADISTE2.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE2.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE2.Width = 106
        '
        'colSKL_NAZIV2
        '
        Me.colSKL_NAZIV2.FieldName = "SKL_NAZIV"
        Me.colSKL_NAZIV2.Name = "colSKL_NAZIV2"
        Me.colSKL_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colSKL_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colSKL_NAZIV2.Visible = True
        Me.colSKL_NAZIV2.VisibleIndex = 0
        Me.colSKL_NAZIV2.Width = 212
        '
        'colRMZ_DOK2
        '
        Me.colRMZ_DOK2.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK2.Name = "colRMZ_DOK2"
        Me.colRMZ_DOK2.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK2.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK2.OptionsColumn.FixedWidth = True
        Me.colRMZ_DOK2.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colRMZ_DOK2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOK2.Visible = True
        Me.colRMZ_DOK2.VisibleIndex = 1
        Me.colRMZ_DOK2.Width = 87
        '
        'colRMZ_DATDOK2
        '
        Me.colRMZ_DATDOK2.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK2.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK2.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK2.Name = "colRMZ_DATDOK2"
        Me.colRMZ_DATDOK2.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK2.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK2.OptionsColumn.FixedWidth = True
        Me.colRMZ_DATDOK2.Visible = True
        Me.colRMZ_DATDOK2.VisibleIndex = 2
        Me.colRMZ_DATDOK2.Width = 90
        '
        'colPARTNERNAZIV2
        '
        Me.colPARTNERNAZIV2.FieldName = "PARTNERNAZIV"
        Me.colPARTNERNAZIV2.Name = "colPARTNERNAZIV2"
        Me.colPARTNERNAZIV2.OptionsColumn.AllowEdit = False
        Me.colPARTNERNAZIV2.OptionsColumn.AllowFocus = False
        Me.colPARTNERNAZIV2.Visible = True
        Me.colPARTNERNAZIV2.VisibleIndex = 3
        Me.colPARTNERNAZIV2.Width = 246
        '
        'colRMZ_NAPOMENA2
        '
        Me.colRMZ_NAPOMENA2.FieldName = "RMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA2.Name = "colRMZ_NAPOMENA2"
        Me.colRMZ_NAPOMENA2.OptionsColumn.AllowEdit = False
        Me.colRMZ_NAPOMENA2.OptionsColumn.AllowFocus = False
        Me.colRMZ_NAPOMENA2.Visible = True
        Me.colRMZ_NAPOMENA2.VisibleIndex = 4
        Me.colRMZ_NAPOMENA2.Width = 247
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(16, 588)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 54
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'NarudzbeDobavWizardZag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1107, 632)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.lblTIP)
        Me.IconOptions.Icon = CType(resources.GetObject("NarudzbeDobavWizardZag.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(900, 560)
        Me.Name = "NarudzbeDobavWizardZag"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NarudzbeDobavWizardZag"
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP2.ResumeLayout(False)
        Me.xTP2.PerformLayout()
        CType(Me.GCAktivna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVAktivna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCZag As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVZag As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_KNJIZENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_POS_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOS_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNERNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xTP2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GCAktivna As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVAktivna As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_ID2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_SKLADISTE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNERNAZIV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NAPOMENA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDodajUNarudzbu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnArhiva As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNastaviZbirnu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUkloniNarudzbuJednu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovaZbirna As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDatumAktivne As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAktivnaNarudzba As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnZakljuciNarudzbu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOsvjeziKolicine As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPregled As DevExpress.XtraEditors.SimpleButton
End Class
