Partial Class NarudzbeDobavZbirna
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NarudzbeDobavZbirna))
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.cm3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm3_OdbijSveKolicine = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNAS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ORGBROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAS_KOLICINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAS_NARUCITI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAS_PRENOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAS_ZAOSTATAK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAS_ODBIJENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_GARANCIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_PROIZVID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRASPOLOZIVO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCNabavka = New DevExpress.XtraGrid.GridControl()
        Me.GViewNabavka = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_FC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCCjenDobav = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_UparivanjeSifre = New System.Windows.Forms.ToolStripMenuItem()
        Me.gvCjenDobav = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCD_ID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_DOBAVLJAC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDobavljac2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_SIFRA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_KATBR2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_ORGBROJ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_NC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_POPUSTPOS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_NCNETO2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_MARZAPOS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_CIJENABEZ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_CIJENASA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_DATUM2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_STARANC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_PROMJENANC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_FIKSNANC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_DOSTUPNOST2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_GARANCIJA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblNabavka = New DevExpress.XtraEditors.LabelControl()
        Me.lblCjenovnici = New DevExpress.XtraEditors.LabelControl()
        Me.gcNarucivanje = New DevExpress.XtraEditors.GroupControl()
        Me.lblDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.GLEPartneri = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblPrijedlogPartnera = New DevExpress.XtraEditors.LabelControl()
        Me.ceUkupnoNaruceno = New DevExpress.XtraEditors.CalcEdit()
        Me.lblUkupno = New DevExpress.XtraEditors.LabelControl()
        Me.cePotrebno = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPotrebno = New DevExpress.XtraEditors.LabelControl()
        Me.lblNASID = New DevExpress.XtraEditors.LabelControl()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.lbnSifraCjen = New DevExpress.XtraEditors.LabelControl()
        Me.ceNC = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNC = New DevExpress.XtraEditors.LabelControl()
        Me.lblNazivArtiklaCjen = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimiCjen = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazCjen = New DevExpress.XtraEditors.SimpleButton()
        Me.ProgresStanja = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.btnNasilnoNarucivanje = New DevExpress.XtraEditors.SimpleButton()
        Me.GCNaruceno = New DevExpress.XtraGrid.GridControl()
        Me.cm2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm2_PregledNarucenogPoProdavnici = New System.Windows.Forms.ToolStripMenuItem()
        Me.gvNaruceno = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNASX_DOBAV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNASX_KOLICINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNASX_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAS_ID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.comboOpcije = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.gcOdredivanjeSkladistaCijena = New DevExpress.XtraEditors.GroupControl()
        Me.btnSnimiSkladiste = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazSkladista = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpSkladista = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm3.SuspendLayout()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCNabavka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewNabavka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCCjenDobav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.gvCjenDobav, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcNarucivanje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcNarucivanje.SuspendLayout()
        CType(Me.GLEPartneri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUkupnoNaruceno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePotrebno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCNaruceno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm2.SuspendLayout()
        CType(Me.gvNaruceno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcOdredivanjeSkladistaCijena, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcOdredivanjeSkladistaCijena.SuspendLayout()
        CType(Me.LookUpSkladista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.ContextMenuStrip = Me.cm3
        Me.GCSta.Location = New System.Drawing.Point(12, 12)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(1079, 278)
        Me.GCSta.TabIndex = 0
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'cm3
        '
        Me.cm3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm3_OdbijSveKolicine})
        Me.cm3.Name = "cm3"
        Me.cm3.Size = New System.Drawing.Size(192, 26)
        '
        'cm3_OdbijSveKolicine
        '
        Me.cm3_OdbijSveKolicine.Image = CType(resources.GetObject("cm3_OdbijSveKolicine.Image"), System.Drawing.Image)
        Me.cm3_OdbijSveKolicine.Name = "cm3_OdbijSveKolicine"
        Me.cm3_OdbijSveKolicine.Size = New System.Drawing.Size(191, 22)
        Me.cm3_OdbijSveKolicine.Text = "cm3_OdbijSveKolicine"
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNAS_ID, Me.colNAS_SIFRA, Me.colART_KATBR, Me.colART_ORGBROJ, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colNAS_KOLICINA, Me.colNAS_NARUCITI, Me.colNAS_PRENOS, Me.colNAS_ZAOSTATAK, Me.colNAS_ODBIJENO, Me.colVS, Me.colAGP_NAZIV, Me.colRMS_TARIFA, Me.colRMS_GARANCIJA, Me.colART_ZAMJENSKI, Me.colART_PROIZVID, Me.colRASPOLOZIVO})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsBehavior.ReadOnly = True
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colNAS_ID
        '
        Me.colNAS_ID.Caption = "nasid"
        Me.colNAS_ID.FieldName = "NAS_ID"
        Me.colNAS_ID.Name = "colNAS_ID"
        Me.colNAS_ID.OptionsColumn.AllowEdit = False
        Me.colNAS_ID.OptionsColumn.AllowFocus = False
        Me.colNAS_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colNAS_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colNAS_SIFRA
        '
        Me.colNAS_SIFRA.Caption = "SIFRA"
        Me.colNAS_SIFRA.FieldName = "NAS_SIFRA"
        Me.colNAS_SIFRA.Name = "colNAS_SIFRA"
        Me.colNAS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colNAS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colNAS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colNAS_SIFRA.Visible = True
        Me.colNAS_SIFRA.VisibleIndex = 0
        Me.colNAS_SIFRA.Width = 83
        '
        'colART_KATBR
        '
        Me.colART_KATBR.Caption = "KATBR"
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_KATBR.Visible = True
        Me.colART_KATBR.VisibleIndex = 1
        Me.colART_KATBR.Width = 93
        '
        'colART_ORGBROJ
        '
        Me.colART_ORGBROJ.FieldName = "ART_ORGBROJ"
        Me.colART_ORGBROJ.Name = "colART_ORGBROJ"
        Me.colART_ORGBROJ.OptionsColumn.AllowEdit = False
        Me.colART_ORGBROJ.OptionsColumn.AllowFocus = False
        Me.colART_ORGBROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_ORGBROJ.Visible = True
        Me.colART_ORGBROJ.VisibleIndex = 2
        Me.colART_ORGBROJ.Width = 93
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "NAZIV"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 3
        Me.colART_NAZIV.Width = 267
        '
        'colART_JM
        '
        Me.colART_JM.Caption = "JM"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 4
        Me.colART_JM.Width = 57
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.Caption = "GRUPA"
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_GRUPA.Width = 45
        '
        'colNAS_KOLICINA
        '
        Me.colNAS_KOLICINA.AppearanceHeader.Options.UseTextOptions = True
        Me.colNAS_KOLICINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNAS_KOLICINA.Caption = "KOLICINA"
        Me.colNAS_KOLICINA.DisplayFormat.FormatString = "n2"
        Me.colNAS_KOLICINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNAS_KOLICINA.FieldName = "NAS_KOLICINA"
        Me.colNAS_KOLICINA.Name = "colNAS_KOLICINA"
        Me.colNAS_KOLICINA.OptionsColumn.AllowEdit = False
        Me.colNAS_KOLICINA.OptionsColumn.AllowFocus = False
        Me.colNAS_KOLICINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colNAS_KOLICINA.Visible = True
        Me.colNAS_KOLICINA.VisibleIndex = 5
        Me.colNAS_KOLICINA.Width = 95
        '
        'colNAS_NARUCITI
        '
        Me.colNAS_NARUCITI.AppearanceHeader.Options.UseTextOptions = True
        Me.colNAS_NARUCITI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNAS_NARUCITI.DisplayFormat.FormatString = "n2"
        Me.colNAS_NARUCITI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNAS_NARUCITI.FieldName = "NAS_NARUCITI"
        Me.colNAS_NARUCITI.Name = "colNAS_NARUCITI"
        Me.colNAS_NARUCITI.OptionsColumn.AllowEdit = False
        Me.colNAS_NARUCITI.OptionsColumn.AllowFocus = False
        Me.colNAS_NARUCITI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colNAS_NARUCITI.Visible = True
        Me.colNAS_NARUCITI.VisibleIndex = 6
        Me.colNAS_NARUCITI.Width = 95
        '
        'colNAS_PRENOS
        '
        Me.colNAS_PRENOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colNAS_PRENOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNAS_PRENOS.DisplayFormat.FormatString = "n2"
        Me.colNAS_PRENOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNAS_PRENOS.FieldName = "NAS_PRENOS"
        Me.colNAS_PRENOS.Name = "colNAS_PRENOS"
        Me.colNAS_PRENOS.OptionsColumn.AllowEdit = False
        Me.colNAS_PRENOS.OptionsColumn.AllowFocus = False
        Me.colNAS_PRENOS.Visible = True
        Me.colNAS_PRENOS.VisibleIndex = 7
        Me.colNAS_PRENOS.Width = 111
        '
        'colNAS_ZAOSTATAK
        '
        Me.colNAS_ZAOSTATAK.AppearanceHeader.Options.UseTextOptions = True
        Me.colNAS_ZAOSTATAK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNAS_ZAOSTATAK.DisplayFormat.FormatString = "n2"
        Me.colNAS_ZAOSTATAK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNAS_ZAOSTATAK.FieldName = "NAS_ZAOSTATAK"
        Me.colNAS_ZAOSTATAK.Name = "colNAS_ZAOSTATAK"
        Me.colNAS_ZAOSTATAK.OptionsColumn.AllowEdit = False
        Me.colNAS_ZAOSTATAK.OptionsColumn.AllowFocus = False
        Me.colNAS_ZAOSTATAK.Visible = True
        Me.colNAS_ZAOSTATAK.VisibleIndex = 8
        Me.colNAS_ZAOSTATAK.Width = 95
        '
        'colNAS_ODBIJENO
        '
        Me.colNAS_ODBIJENO.DisplayFormat.FormatString = "n2"
        Me.colNAS_ODBIJENO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNAS_ODBIJENO.FieldName = "NAS_ODBIJENO"
        Me.colNAS_ODBIJENO.Name = "colNAS_ODBIJENO"
        Me.colNAS_ODBIJENO.OptionsColumn.AllowEdit = False
        Me.colNAS_ODBIJENO.OptionsColumn.AllowFocus = False
        Me.colNAS_ODBIJENO.Visible = True
        Me.colNAS_ODBIJENO.VisibleIndex = 9
        '
        'colVS
        '
        Me.colVS.Caption = "VS"
        Me.colVS.FieldName = "VS"
        Me.colVS.Name = "colVS"
        Me.colVS.OptionsColumn.AllowEdit = False
        Me.colVS.OptionsColumn.AllowFocus = False
        Me.colVS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_GARANCIJA
        '
        Me.colRMS_GARANCIJA.FieldName = "RMS_GARANCIJA"
        Me.colRMS_GARANCIJA.Name = "colRMS_GARANCIJA"
        Me.colRMS_GARANCIJA.OptionsColumn.AllowEdit = False
        Me.colRMS_GARANCIJA.OptionsColumn.AllowFocus = False
        Me.colRMS_GARANCIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_ZAMJENSKI
        '
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_PROIZVID
        '
        Me.colART_PROIZVID.FieldName = "ART_PROIZVID"
        Me.colART_PROIZVID.Name = "colART_PROIZVID"
        Me.colART_PROIZVID.OptionsColumn.AllowEdit = False
        Me.colART_PROIZVID.OptionsColumn.AllowFocus = False
        '
        'colRASPOLOZIVO
        '
        Me.colRASPOLOZIVO.DisplayFormat.FormatString = "n2"
        Me.colRASPOLOZIVO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRASPOLOZIVO.FieldName = "RASPOLOZIVO"
        Me.colRASPOLOZIVO.Name = "colRASPOLOZIVO"
        Me.colRASPOLOZIVO.OptionsColumn.AllowEdit = False
        Me.colRASPOLOZIVO.OptionsColumn.AllowFocus = False
        Me.colRASPOLOZIVO.Visible = True
        Me.colRASPOLOZIVO.VisibleIndex = 10
        '
        'GCNabavka
        '
        Me.GCNabavka.Location = New System.Drawing.Point(12, 315)
        Me.GCNabavka.MainView = Me.GViewNabavka
        Me.GCNabavka.Name = "GCNabavka"
        Me.GCNabavka.Size = New System.Drawing.Size(553, 145)
        Me.GCNabavka.TabIndex = 1
        Me.GCNabavka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewNabavka})
        '
        'GViewNabavka
        '
        Me.GViewNabavka.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PARTNER, Me.colRMZ_DOKPRATECI, Me.colRMS_ULAZ, Me.colRMS_FC, Me.colRMS_POPUSTPOS, Me.colRMS_NC})
        Me.GViewNabavka.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewNabavka.GridControl = Me.GCNabavka
        Me.GViewNabavka.Name = "GViewNabavka"
        Me.GViewNabavka.OptionsBehavior.FocusLeaveOnTab = True
        Me.GViewNabavka.OptionsCustomization.AllowGroup = False
        Me.GViewNabavka.OptionsFilter.AllowFilterEditor = False
        Me.GViewNabavka.OptionsLayout.StoreAppearance = True
        Me.GViewNabavka.OptionsNavigation.UseTabKey = False
        Me.GViewNabavka.OptionsView.ShowGroupPanel = False
        Me.GViewNabavka.OptionsView.ShowIndicator = False
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 0
        Me.colRMZ_DOK.Width = 101
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 1
        Me.colRMZ_DATDOK.Width = 121
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.Visible = True
        Me.colRMZ_PARTNER.VisibleIndex = 2
        Me.colRMZ_PARTNER.Width = 175
        '
        'colRMZ_DOKPRATECI
        '
        Me.colRMZ_DOKPRATECI.FieldName = "RMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.Name = "colRMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOKPRATECI.Width = 167
        '
        'colRMS_ULAZ
        '
        Me.colRMS_ULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZ.FieldName = "RMS_ULAZ"
        Me.colRMS_ULAZ.Name = "colRMS_ULAZ"
        Me.colRMS_ULAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZ.Visible = True
        Me.colRMS_ULAZ.VisibleIndex = 3
        Me.colRMS_ULAZ.Width = 113
        '
        'colRMS_FC
        '
        Me.colRMS_FC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_FC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_FC.DisplayFormat.FormatString = "n2"
        Me.colRMS_FC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_FC.FieldName = "RMS_FC"
        Me.colRMS_FC.Name = "colRMS_FC"
        Me.colRMS_FC.OptionsColumn.AllowEdit = False
        Me.colRMS_FC.OptionsColumn.AllowFocus = False
        Me.colRMS_FC.Width = 113
        '
        'colRMS_POPUSTPOS
        '
        Me.colRMS_POPUSTPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.Name = "colRMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTPOS.Width = 113
        '
        'colRMS_NC
        '
        Me.colRMS_NC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_NC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_NC.DisplayFormat.FormatString = "n2"
        Me.colRMS_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_NC.FieldName = "RMS_NC"
        Me.colRMS_NC.Name = "colRMS_NC"
        Me.colRMS_NC.OptionsColumn.AllowEdit = False
        Me.colRMS_NC.OptionsColumn.AllowFocus = False
        Me.colRMS_NC.Visible = True
        Me.colRMS_NC.VisibleIndex = 4
        Me.colRMS_NC.Width = 113
        '
        'GCCjenDobav
        '
        Me.GCCjenDobav.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCCjenDobav.ContextMenuStrip = Me.cm
        Me.GCCjenDobav.Location = New System.Drawing.Point(566, 315)
        Me.GCCjenDobav.MainView = Me.gvCjenDobav
        Me.GCCjenDobav.Name = "GCCjenDobav"
        Me.GCCjenDobav.Size = New System.Drawing.Size(525, 145)
        Me.GCCjenDobav.TabIndex = 2
        Me.GCCjenDobav.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCjenDobav})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_UparivanjeSifre})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(176, 26)
        '
        'cm_UparivanjeSifre
        '
        Me.cm_UparivanjeSifre.Image = CType(resources.GetObject("cm_UparivanjeSifre.Image"), System.Drawing.Image)
        Me.cm_UparivanjeSifre.Name = "cm_UparivanjeSifre"
        Me.cm_UparivanjeSifre.Size = New System.Drawing.Size(175, 22)
        Me.cm_UparivanjeSifre.Text = "cm_UparivanjeSifre"
        '
        'gvCjenDobav
        '
        Me.gvCjenDobav.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCD_ID2, Me.colCD_DOBAVLJAC2, Me.colDobavljac2, Me.colCD_SIFRA2, Me.colCD_KATBR2, Me.colCD_ORGBROJ2, Me.colCD_NC2, Me.colCD_POPUSTPOS2, Me.colCD_NCNETO2, Me.colCD_MARZAPOS2, Me.colCD_CIJENABEZ2, Me.colCD_CIJENASA2, Me.colCD_DATUM2, Me.colCD_STARANC2, Me.colCD_PROMJENANC2, Me.colCD_FIKSNANC2, Me.colCD_DOSTUPNOST2, Me.colCD_GARANCIJA2, Me.colCD_NAZIV2})
        Me.gvCjenDobav.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvCjenDobav.GridControl = Me.GCCjenDobav
        Me.gvCjenDobav.Name = "gvCjenDobav"
        Me.gvCjenDobav.OptionsBehavior.Editable = False
        Me.gvCjenDobav.OptionsCustomization.AllowFilter = False
        Me.gvCjenDobav.OptionsCustomization.AllowGroup = False
        Me.gvCjenDobav.OptionsFilter.AllowFilterEditor = False
        Me.gvCjenDobav.OptionsLayout.StoreAppearance = True
        Me.gvCjenDobav.OptionsNavigation.UseTabKey = False
        Me.gvCjenDobav.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvCjenDobav.OptionsView.ShowGroupedColumns = True
        Me.gvCjenDobav.OptionsView.ShowGroupPanel = False
        Me.gvCjenDobav.OptionsView.ShowIndicator = False
        '
        'colCD_ID2
        '
        Me.colCD_ID2.FieldName = "CD_ID"
        Me.colCD_ID2.Name = "colCD_ID2"
        Me.colCD_ID2.OptionsColumn.AllowEdit = False
        Me.colCD_ID2.OptionsColumn.AllowFocus = False
        Me.colCD_ID2.OptionsColumn.ShowInCustomizationForm = False
        '
        'colCD_DOBAVLJAC2
        '
        Me.colCD_DOBAVLJAC2.FieldName = "CD_DOBAVLJAC"
        Me.colCD_DOBAVLJAC2.Name = "colCD_DOBAVLJAC2"
        Me.colCD_DOBAVLJAC2.OptionsColumn.AllowEdit = False
        Me.colCD_DOBAVLJAC2.OptionsColumn.AllowFocus = False
        Me.colCD_DOBAVLJAC2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCD_DOBAVLJAC2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colDobavljac2
        '
        Me.colDobavljac2.FieldName = "Dobavljac"
        Me.colDobavljac2.Name = "colDobavljac2"
        Me.colDobavljac2.OptionsColumn.AllowEdit = False
        Me.colDobavljac2.OptionsColumn.AllowFocus = False
        Me.colDobavljac2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDobavljac2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colDobavljac2.Visible = True
        Me.colDobavljac2.VisibleIndex = 0
        Me.colDobavljac2.Width = 88
        '
        'colCD_SIFRA2
        '
        Me.colCD_SIFRA2.FieldName = "CD_SIFRA"
        Me.colCD_SIFRA2.Name = "colCD_SIFRA2"
        Me.colCD_SIFRA2.OptionsColumn.AllowEdit = False
        Me.colCD_SIFRA2.OptionsColumn.AllowFocus = False
        Me.colCD_SIFRA2.Visible = True
        Me.colCD_SIFRA2.VisibleIndex = 1
        '
        'colCD_KATBR2
        '
        Me.colCD_KATBR2.FieldName = "CD_KATBR"
        Me.colCD_KATBR2.Name = "colCD_KATBR2"
        Me.colCD_KATBR2.OptionsColumn.AllowEdit = False
        Me.colCD_KATBR2.OptionsColumn.AllowFocus = False
        Me.colCD_KATBR2.Width = 88
        '
        'colCD_ORGBROJ2
        '
        Me.colCD_ORGBROJ2.FieldName = "CD_ORGBROJ"
        Me.colCD_ORGBROJ2.Name = "colCD_ORGBROJ2"
        Me.colCD_ORGBROJ2.OptionsColumn.AllowEdit = False
        Me.colCD_ORGBROJ2.OptionsColumn.AllowFocus = False
        Me.colCD_ORGBROJ2.Visible = True
        Me.colCD_ORGBROJ2.VisibleIndex = 2
        '
        'colCD_NC2
        '
        Me.colCD_NC2.DisplayFormat.FormatString = "n2"
        Me.colCD_NC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_NC2.FieldName = "CD_NC"
        Me.colCD_NC2.Name = "colCD_NC2"
        Me.colCD_NC2.OptionsColumn.AllowEdit = False
        Me.colCD_NC2.OptionsColumn.AllowFocus = False
        Me.colCD_NC2.Visible = True
        Me.colCD_NC2.VisibleIndex = 3
        Me.colCD_NC2.Width = 86
        '
        'colCD_POPUSTPOS2
        '
        Me.colCD_POPUSTPOS2.DisplayFormat.FormatString = "n2"
        Me.colCD_POPUSTPOS2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_POPUSTPOS2.FieldName = "CD_POPUSTPOS"
        Me.colCD_POPUSTPOS2.Name = "colCD_POPUSTPOS2"
        Me.colCD_POPUSTPOS2.OptionsColumn.AllowEdit = False
        Me.colCD_POPUSTPOS2.OptionsColumn.AllowFocus = False
        Me.colCD_POPUSTPOS2.Visible = True
        Me.colCD_POPUSTPOS2.VisibleIndex = 4
        '
        'colCD_NCNETO2
        '
        Me.colCD_NCNETO2.DisplayFormat.FormatString = "n2"
        Me.colCD_NCNETO2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_NCNETO2.FieldName = "CD_NCNETO"
        Me.colCD_NCNETO2.Name = "colCD_NCNETO2"
        Me.colCD_NCNETO2.OptionsColumn.AllowEdit = False
        Me.colCD_NCNETO2.OptionsColumn.AllowFocus = False
        Me.colCD_NCNETO2.Visible = True
        Me.colCD_NCNETO2.VisibleIndex = 5
        '
        'colCD_MARZAPOS2
        '
        Me.colCD_MARZAPOS2.DisplayFormat.FormatString = "n2"
        Me.colCD_MARZAPOS2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_MARZAPOS2.FieldName = "CD_MARZAPOS"
        Me.colCD_MARZAPOS2.Name = "colCD_MARZAPOS2"
        Me.colCD_MARZAPOS2.OptionsColumn.AllowEdit = False
        Me.colCD_MARZAPOS2.OptionsColumn.AllowFocus = False
        Me.colCD_MARZAPOS2.Width = 98
        '
        'colCD_CIJENABEZ2
        '
        Me.colCD_CIJENABEZ2.Caption = "cijenabez"
        Me.colCD_CIJENABEZ2.DisplayFormat.FormatString = "n2"
        Me.colCD_CIJENABEZ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_CIJENABEZ2.FieldName = "CD_CIJENABEZ"
        Me.colCD_CIJENABEZ2.Name = "colCD_CIJENABEZ2"
        Me.colCD_CIJENABEZ2.OptionsColumn.AllowEdit = False
        Me.colCD_CIJENABEZ2.OptionsColumn.AllowFocus = False
        Me.colCD_CIJENABEZ2.Width = 86
        '
        'colCD_CIJENASA2
        '
        Me.colCD_CIJENASA2.Caption = "cijenasa"
        Me.colCD_CIJENASA2.DisplayFormat.FormatString = "n2"
        Me.colCD_CIJENASA2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_CIJENASA2.FieldName = "CD_CIJENASA"
        Me.colCD_CIJENASA2.Name = "colCD_CIJENASA2"
        Me.colCD_CIJENASA2.OptionsColumn.AllowEdit = False
        Me.colCD_CIJENASA2.OptionsColumn.AllowFocus = False
        Me.colCD_CIJENASA2.Width = 86
        '
        'colCD_DATUM2
        '
        Me.colCD_DATUM2.DisplayFormat.FormatString = "d"
        Me.colCD_DATUM2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCD_DATUM2.FieldName = "CD_DATUM"
        Me.colCD_DATUM2.Name = "colCD_DATUM2"
        Me.colCD_DATUM2.OptionsColumn.AllowEdit = False
        Me.colCD_DATUM2.OptionsColumn.AllowFocus = False
        Me.colCD_DATUM2.Width = 86
        '
        'colCD_STARANC2
        '
        Me.colCD_STARANC2.DisplayFormat.FormatString = "n2"
        Me.colCD_STARANC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_STARANC2.FieldName = "CD_STARANC"
        Me.colCD_STARANC2.Name = "colCD_STARANC2"
        Me.colCD_STARANC2.OptionsColumn.AllowEdit = False
        Me.colCD_STARANC2.OptionsColumn.AllowFocus = False
        '
        'colCD_PROMJENANC2
        '
        Me.colCD_PROMJENANC2.FieldName = "CD_PROMJENANC"
        Me.colCD_PROMJENANC2.Name = "colCD_PROMJENANC2"
        Me.colCD_PROMJENANC2.OptionsColumn.AllowEdit = False
        Me.colCD_PROMJENANC2.OptionsColumn.AllowFocus = False
        '
        'colCD_FIKSNANC2
        '
        Me.colCD_FIKSNANC2.FieldName = "CD_FIKSNANC"
        Me.colCD_FIKSNANC2.Name = "colCD_FIKSNANC2"
        Me.colCD_FIKSNANC2.OptionsColumn.AllowEdit = False
        Me.colCD_FIKSNANC2.OptionsColumn.AllowFocus = False
        Me.colCD_FIKSNANC2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colCD_DOSTUPNOST2
        '
        Me.colCD_DOSTUPNOST2.FieldName = "CD_DOSTUPNOST"
        Me.colCD_DOSTUPNOST2.Name = "colCD_DOSTUPNOST2"
        Me.colCD_DOSTUPNOST2.OptionsColumn.AllowEdit = False
        Me.colCD_DOSTUPNOST2.OptionsColumn.AllowFocus = False
        Me.colCD_DOSTUPNOST2.Visible = True
        Me.colCD_DOSTUPNOST2.VisibleIndex = 6
        '
        'colCD_GARANCIJA2
        '
        Me.colCD_GARANCIJA2.FieldName = "CD_GARANCIJA"
        Me.colCD_GARANCIJA2.Name = "colCD_GARANCIJA2"
        Me.colCD_GARANCIJA2.OptionsColumn.AllowEdit = False
        Me.colCD_GARANCIJA2.OptionsColumn.AllowFocus = False
        '
        'colCD_NAZIV2
        '
        Me.colCD_NAZIV2.FieldName = "CD_NAZIV"
        Me.colCD_NAZIV2.Name = "colCD_NAZIV2"
        Me.colCD_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colCD_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colCD_NAZIV2.OptionsColumn.ShowInCustomizationForm = False
        '
        'lblNabavka
        '
        Me.lblNabavka.Location = New System.Drawing.Point(12, 296)
        Me.lblNabavka.Name = "lblNabavka"
        Me.lblNabavka.Size = New System.Drawing.Size(52, 13)
        Me.lblNabavka.TabIndex = 3
        Me.lblNabavka.Text = "lblNabavka"
        '
        'lblCjenovnici
        '
        Me.lblCjenovnici.Location = New System.Drawing.Point(566, 296)
        Me.lblCjenovnici.Name = "lblCjenovnici"
        Me.lblCjenovnici.Size = New System.Drawing.Size(59, 13)
        Me.lblCjenovnici.TabIndex = 4
        Me.lblCjenovnici.Text = "lblCjenovnici"
        '
        'gcNarucivanje
        '
        Me.gcNarucivanje.CaptionImageOptions.Image = CType(resources.GetObject("gcNarucivanje.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.gcNarucivanje.Controls.Add(Me.lblDobavljac)
        Me.gcNarucivanje.Controls.Add(Me.GLEPartneri)
        Me.gcNarucivanje.Controls.Add(Me.lblPrijedlogPartnera)
        Me.gcNarucivanje.Controls.Add(Me.ceUkupnoNaruceno)
        Me.gcNarucivanje.Controls.Add(Me.lblUkupno)
        Me.gcNarucivanje.Controls.Add(Me.cePotrebno)
        Me.gcNarucivanje.Controls.Add(Me.lblPotrebno)
        Me.gcNarucivanje.Controls.Add(Me.lblNASID)
        Me.gcNarucivanje.Controls.Add(Me.ceKolicina)
        Me.gcNarucivanje.Controls.Add(Me.lblKolicina)
        Me.gcNarucivanje.Controls.Add(Me.lbnSifraCjen)
        Me.gcNarucivanje.Controls.Add(Me.ceNC)
        Me.gcNarucivanje.Controls.Add(Me.lblNC)
        Me.gcNarucivanje.Controls.Add(Me.lblNazivArtiklaCjen)
        Me.gcNarucivanje.Controls.Add(Me.btnSnimiCjen)
        Me.gcNarucivanje.Controls.Add(Me.btnOtkazCjen)
        Me.gcNarucivanje.Location = New System.Drawing.Point(339, 126)
        Me.gcNarucivanje.Name = "gcNarucivanje"
        Me.gcNarucivanje.Size = New System.Drawing.Size(430, 273)
        Me.gcNarucivanje.TabIndex = 25
        Me.gcNarucivanje.Text = "gcNarucivanje"
        Me.gcNarucivanje.Visible = False
        '
        'lblDobavljac
        '
        Me.lblDobavljac.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblDobavljac.Appearance.Options.UseBackColor = True
        Me.lblDobavljac.Location = New System.Drawing.Point(329, 170)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Size = New System.Drawing.Size(57, 13)
        Me.lblDobavljac.TabIndex = 27
        Me.lblDobavljac.Text = "lblDobavljac"
        Me.lblDobavljac.Visible = False
        '
        'GLEPartneri
        '
        Me.GLEPartneri.EnterMoveNextControl = True
        Me.GLEPartneri.Location = New System.Drawing.Point(141, 82)
        Me.GLEPartneri.Name = "GLEPartneri"
        Me.GLEPartneri.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GLEPartneri.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GLEPartneri.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GLEPartneri.Properties.NullText = ""
        Me.GLEPartneri.Properties.PopupFormSize = New System.Drawing.Size(450, 300)
        Me.GLEPartneri.Properties.PopupView = Me.GridLookUpEdit1View
        Me.GLEPartneri.Size = New System.Drawing.Size(281, 20)
        Me.GLEPartneri.TabIndex = 1
        Me.GLEPartneri.Visible = False
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowAutoFilterRow = True
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'lblPrijedlogPartnera
        '
        Me.lblPrijedlogPartnera.Location = New System.Drawing.Point(48, 85)
        Me.lblPrijedlogPartnera.Name = "lblPrijedlogPartnera"
        Me.lblPrijedlogPartnera.Size = New System.Drawing.Size(93, 13)
        Me.lblPrijedlogPartnera.TabIndex = 26
        Me.lblPrijedlogPartnera.Text = "lblPrijedlogPartnera"
        Me.lblPrijedlogPartnera.Visible = False
        '
        'ceUkupnoNaruceno
        '
        Me.ceUkupnoNaruceno.Enabled = False
        Me.ceUkupnoNaruceno.EnterMoveNextControl = True
        Me.ceUkupnoNaruceno.Location = New System.Drawing.Point(141, 108)
        Me.ceUkupnoNaruceno.Name = "ceUkupnoNaruceno"
        Me.ceUkupnoNaruceno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceUkupnoNaruceno.Properties.Appearance.Options.UseFont = True
        Me.ceUkupnoNaruceno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceUkupnoNaruceno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceUkupnoNaruceno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceUkupnoNaruceno.Properties.DisplayFormat.FormatString = "n2"
        Me.ceUkupnoNaruceno.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceUkupnoNaruceno.Properties.EditFormat.FormatString = "n2"
        Me.ceUkupnoNaruceno.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceUkupnoNaruceno.Properties.Mask.EditMask = "n2"
        Me.ceUkupnoNaruceno.Size = New System.Drawing.Size(124, 20)
        Me.ceUkupnoNaruceno.TabIndex = 25
        Me.ceUkupnoNaruceno.TabStop = False
        '
        'lblUkupno
        '
        Me.lblUkupno.Location = New System.Drawing.Point(48, 111)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Size = New System.Drawing.Size(46, 13)
        Me.lblUkupno.TabIndex = 24
        Me.lblUkupno.Text = "lblUkupno"
        '
        'cePotrebno
        '
        Me.cePotrebno.Enabled = False
        Me.cePotrebno.EnterMoveNextControl = True
        Me.cePotrebno.Location = New System.Drawing.Point(141, 134)
        Me.cePotrebno.Name = "cePotrebno"
        Me.cePotrebno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cePotrebno.Properties.Appearance.Options.UseFont = True
        Me.cePotrebno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePotrebno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePotrebno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePotrebno.Properties.DisplayFormat.FormatString = "n2"
        Me.cePotrebno.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePotrebno.Properties.EditFormat.FormatString = "n2"
        Me.cePotrebno.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePotrebno.Properties.Mask.EditMask = "n2"
        Me.cePotrebno.Size = New System.Drawing.Size(124, 20)
        Me.cePotrebno.TabIndex = 23
        Me.cePotrebno.TabStop = False
        '
        'lblPotrebno
        '
        Me.lblPotrebno.Location = New System.Drawing.Point(48, 137)
        Me.lblPotrebno.Name = "lblPotrebno"
        Me.lblPotrebno.Size = New System.Drawing.Size(54, 13)
        Me.lblPotrebno.TabIndex = 22
        Me.lblPotrebno.Text = "lblpotrebno"
        '
        'lblNASID
        '
        Me.lblNASID.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblNASID.Appearance.Options.UseBackColor = True
        Me.lblNASID.Location = New System.Drawing.Point(329, 149)
        Me.lblNASID.Name = "lblNASID"
        Me.lblNASID.Size = New System.Drawing.Size(41, 13)
        Me.lblNASID.TabIndex = 20
        Me.lblNASID.Text = "lblNASID"
        Me.lblNASID.Visible = False
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(141, 160)
        Me.ceKolicina.Name = "ceKolicina"
        Me.ceKolicina.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKolicina.Properties.Appearance.Options.UseFont = True
        Me.ceKolicina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKolicina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicina.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.Mask.EditMask = "n2"
        Me.ceKolicina.Size = New System.Drawing.Size(124, 20)
        Me.ceKolicina.TabIndex = 3
        '
        'lblKolicina
        '
        Me.lblKolicina.Location = New System.Drawing.Point(48, 163)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(45, 13)
        Me.lblKolicina.TabIndex = 2
        Me.lblKolicina.Text = "lblKolicina"
        '
        'lbnSifraCjen
        '
        Me.lbnSifraCjen.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnSifraCjen.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnSifraCjen.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnSifraCjen.Appearance.Options.UseBackColor = True
        Me.lbnSifraCjen.Appearance.Options.UseFont = True
        Me.lbnSifraCjen.Appearance.Options.UseForeColor = True
        Me.lbnSifraCjen.Appearance.Options.UseTextOptions = True
        Me.lbnSifraCjen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnSifraCjen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnSifraCjen.Location = New System.Drawing.Point(5, 24)
        Me.lbnSifraCjen.Name = "lbnSifraCjen"
        Me.lbnSifraCjen.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbnSifraCjen.Size = New System.Drawing.Size(144, 22)
        Me.lbnSifraCjen.TabIndex = 0
        Me.lbnSifraCjen.Text = "lbnSifraCjen"
        '
        'ceNC
        '
        Me.ceNC.EnterMoveNextControl = True
        Me.ceNC.Location = New System.Drawing.Point(141, 186)
        Me.ceNC.Name = "ceNC"
        Me.ceNC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceNC.Properties.Appearance.Options.UseFont = True
        Me.ceNC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNC.Properties.EditFormat.FormatString = "n2"
        Me.ceNC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNC.Properties.Mask.EditMask = "n2"
        Me.ceNC.Size = New System.Drawing.Size(124, 20)
        Me.ceNC.TabIndex = 5
        '
        'lblNC
        '
        Me.lblNC.Location = New System.Drawing.Point(48, 189)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Size = New System.Drawing.Size(24, 13)
        Me.lblNC.TabIndex = 4
        Me.lblNC.Text = "lblNC"
        '
        'lblNazivArtiklaCjen
        '
        Me.lblNazivArtiklaCjen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNazivArtiklaCjen.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazivArtiklaCjen.Appearance.Options.UseFont = True
        Me.lblNazivArtiklaCjen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNazivArtiklaCjen.Location = New System.Drawing.Point(5, 47)
        Me.lblNazivArtiklaCjen.Name = "lblNazivArtiklaCjen"
        Me.lblNazivArtiklaCjen.Size = New System.Drawing.Size(406, 26)
        Me.lblNazivArtiklaCjen.TabIndex = 1
        Me.lblNazivArtiklaCjen.Text = "lblNazivArtiklaCjen"
        '
        'btnSnimiCjen
        '
        Me.btnSnimiCjen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiCjen.Location = New System.Drawing.Point(313, 236)
        Me.btnSnimiCjen.Name = "btnSnimiCjen"
        Me.btnSnimiCjen.Size = New System.Drawing.Size(112, 32)
        Me.btnSnimiCjen.TabIndex = 6
        Me.btnSnimiCjen.Text = "snimI"
        '
        'btnOtkazCjen
        '
        Me.btnOtkazCjen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazCjen.Location = New System.Drawing.Point(5, 236)
        Me.btnOtkazCjen.Name = "btnOtkazCjen"
        Me.btnOtkazCjen.Size = New System.Drawing.Size(112, 32)
        Me.btnOtkazCjen.TabIndex = 7
        Me.btnOtkazCjen.Text = "otaz"
        '
        'ProgresStanja
        '
        Me.ProgresStanja.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgresStanja.Appearance.Options.UseBackColor = True
        Me.ProgresStanja.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ProgresStanja.AppearanceCaption.Options.UseFont = True
        Me.ProgresStanja.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProgresStanja.AppearanceDescription.Options.UseFont = True
        Me.ProgresStanja.AutoHeight = True
        Me.ProgresStanja.AutoWidth = True
        Me.ProgresStanja.Caption = "Pričekajte"
        Me.ProgresStanja.Description = "Učitavanje..."
        Me.ProgresStanja.Location = New System.Drawing.Point(480, 140)
        Me.ProgresStanja.Name = "ProgresStanja"
        Me.ProgresStanja.Size = New System.Drawing.Size(112, 35)
        Me.ProgresStanja.TabIndex = 82
        Me.ProgresStanja.TabStop = False
        Me.ProgresStanja.Text = "učitavanje"
        Me.ProgresStanja.Visible = False
        '
        'btnNasilnoNarucivanje
        '
        Me.btnNasilnoNarucivanje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNasilnoNarucivanje.ImageOptions.Image = CType(resources.GetObject("btnNasilnoNarucivanje.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNasilnoNarucivanje.Location = New System.Drawing.Point(1021, 541)
        Me.btnNasilnoNarucivanje.Name = "btnNasilnoNarucivanje"
        Me.btnNasilnoNarucivanje.Size = New System.Drawing.Size(70, 64)
        Me.btnNasilnoNarucivanje.TabIndex = 83
        Me.btnNasilnoNarucivanje.Text = "SimpleButton1"
        '
        'GCNaruceno
        '
        Me.GCNaruceno.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCNaruceno.ContextMenuStrip = Me.cm2
        Me.GCNaruceno.Location = New System.Drawing.Point(114, 466)
        Me.GCNaruceno.MainView = Me.gvNaruceno
        Me.GCNaruceno.Name = "GCNaruceno"
        Me.GCNaruceno.Size = New System.Drawing.Size(901, 139)
        Me.GCNaruceno.TabIndex = 84
        Me.GCNaruceno.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvNaruceno})
        '
        'cm2
        '
        Me.cm2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm2_PregledNarucenogPoProdavnici})
        Me.cm2.Name = "cm2"
        Me.cm2.Size = New System.Drawing.Size(272, 26)
        '
        'cm2_PregledNarucenogPoProdavnici
        '
        Me.cm2_PregledNarucenogPoProdavnici.Image = CType(resources.GetObject("cm2_PregledNarucenogPoProdavnici.Image"), System.Drawing.Image)
        Me.cm2_PregledNarucenogPoProdavnici.Name = "cm2_PregledNarucenogPoProdavnici"
        Me.cm2_PregledNarucenogPoProdavnici.Size = New System.Drawing.Size(271, 22)
        Me.cm2_PregledNarucenogPoProdavnici.Text = "cm2_PregledNarucenogPoProdavnici"
        '
        'gvNaruceno
        '
        Me.gvNaruceno.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNASX_DOBAV, Me.colP_NAZIV, Me.colNASX_KOLICINA, Me.colNASX_NC, Me.colNAS_ID2})
        Me.gvNaruceno.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvNaruceno.GridControl = Me.GCNaruceno
        Me.gvNaruceno.Name = "gvNaruceno"
        Me.gvNaruceno.OptionsBehavior.FocusLeaveOnTab = True
        Me.gvNaruceno.OptionsCustomization.AllowGroup = False
        Me.gvNaruceno.OptionsFilter.AllowFilterEditor = False
        Me.gvNaruceno.OptionsLayout.StoreAppearance = True
        Me.gvNaruceno.OptionsNavigation.UseTabKey = False
        Me.gvNaruceno.OptionsView.ShowGroupPanel = False
        Me.gvNaruceno.OptionsView.ShowIndicator = False
        '
        'colNASX_DOBAV
        '
        Me.colNASX_DOBAV.FieldName = "NASX_DOBAV"
        Me.colNASX_DOBAV.Name = "colNASX_DOBAV"
        Me.colNASX_DOBAV.OptionsColumn.AllowEdit = False
        Me.colNASX_DOBAV.OptionsColumn.AllowFocus = False
        Me.colNASX_DOBAV.OptionsColumn.ShowInCustomizationForm = False
        Me.colNASX_DOBAV.Width = 516
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 0
        Me.colP_NAZIV.Width = 464
        '
        'colNASX_KOLICINA
        '
        Me.colNASX_KOLICINA.AppearanceHeader.Options.UseTextOptions = True
        Me.colNASX_KOLICINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNASX_KOLICINA.DisplayFormat.FormatString = "n2"
        Me.colNASX_KOLICINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNASX_KOLICINA.FieldName = "NASX_KOLICINA"
        Me.colNASX_KOLICINA.Name = "colNASX_KOLICINA"
        Me.colNASX_KOLICINA.OptionsColumn.AllowEdit = False
        Me.colNASX_KOLICINA.OptionsColumn.AllowFocus = False
        Me.colNASX_KOLICINA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "NASX_KOLICINA", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colNASX_KOLICINA.Visible = True
        Me.colNASX_KOLICINA.VisibleIndex = 1
        Me.colNASX_KOLICINA.Width = 214
        '
        'colNASX_NC
        '
        Me.colNASX_NC.AppearanceHeader.Options.UseTextOptions = True
        Me.colNASX_NC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNASX_NC.DisplayFormat.FormatString = "n2"
        Me.colNASX_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNASX_NC.FieldName = "NASX_NC"
        Me.colNASX_NC.Name = "colNASX_NC"
        Me.colNASX_NC.OptionsColumn.AllowEdit = False
        Me.colNASX_NC.OptionsColumn.AllowFocus = False
        Me.colNASX_NC.Visible = True
        Me.colNASX_NC.VisibleIndex = 2
        Me.colNASX_NC.Width = 219
        '
        'colNAS_ID2
        '
        Me.colNAS_ID2.FieldName = "NAS_ID"
        Me.colNAS_ID2.Name = "colNAS_ID2"
        Me.colNAS_ID2.OptionsColumn.AllowEdit = False
        Me.colNAS_ID2.OptionsColumn.AllowFocus = False
        Me.colNAS_ID2.OptionsColumn.ShowInCustomizationForm = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.ImageOptions.Image = CType(resources.GetObject("btnIzlaz.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 541)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(70, 64)
        Me.btnIzlaz.TabIndex = 85
        Me.btnIzlaz.Text = "SimpleButton1"
        '
        'comboOpcije
        '
        Me.comboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.comboOpcije.EnterMoveNextControl = True
        Me.comboOpcije.Location = New System.Drawing.Point(88, 586)
        Me.comboOpcije.Name = "comboOpcije"
        Me.comboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.comboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.comboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.comboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.comboOpcije.Properties.DropDownRows = 6
        Me.comboOpcije.Properties.SmallImages = Me.imgList
        Me.comboOpcije.Size = New System.Drawing.Size(20, 18)
        Me.comboOpcije.TabIndex = 86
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
        Me.imgList.Images.SetKeyName(5, "Refresh_16.png")
        Me.imgList.Images.SetKeyName(6, "IzvjestajD_16.png")
        Me.imgList.Images.SetKeyName(7, "Skladiste16.png")
        Me.imgList.Images.SetKeyName(8, "servis_exist_16.png")
        '
        'gcOdredivanjeSkladistaCijena
        '
        Me.gcOdredivanjeSkladistaCijena.Controls.Add(Me.btnSnimiSkladiste)
        Me.gcOdredivanjeSkladistaCijena.Controls.Add(Me.btnOtkazSkladista)
        Me.gcOdredivanjeSkladistaCijena.Controls.Add(Me.LookUpSkladista)
        Me.gcOdredivanjeSkladistaCijena.Controls.Add(Me.lblSkladiste)
        Me.gcOdredivanjeSkladistaCijena.Location = New System.Drawing.Point(0, 132)
        Me.gcOdredivanjeSkladistaCijena.Name = "gcOdredivanjeSkladistaCijena"
        Me.gcOdredivanjeSkladistaCijena.Size = New System.Drawing.Size(385, 122)
        Me.gcOdredivanjeSkladistaCijena.TabIndex = 87
        Me.gcOdredivanjeSkladistaCijena.Text = "gcOdredivanjeSkladistaCijena"
        Me.gcOdredivanjeSkladistaCijena.Visible = False
        '
        'btnSnimiSkladiste
        '
        Me.btnSnimiSkladiste.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSkladiste.Location = New System.Drawing.Point(268, 85)
        Me.btnSnimiSkladiste.Name = "btnSnimiSkladiste"
        Me.btnSnimiSkladiste.Size = New System.Drawing.Size(112, 32)
        Me.btnSnimiSkladiste.TabIndex = 2
        Me.btnSnimiSkladiste.Text = "snajmi"
        '
        'btnOtkazSkladista
        '
        Me.btnOtkazSkladista.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazSkladista.Location = New System.Drawing.Point(5, 85)
        Me.btnOtkazSkladista.Name = "btnOtkazSkladista"
        Me.btnOtkazSkladista.Size = New System.Drawing.Size(112, 32)
        Me.btnOtkazSkladista.TabIndex = 3
        Me.btnOtkazSkladista.Text = "otaz"
        '
        'LookUpSkladista
        '
        Me.LookUpSkladista.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LookUpSkladista.EnterMoveNextControl = True
        Me.LookUpSkladista.Location = New System.Drawing.Point(18, 43)
        Me.LookUpSkladista.Name = "LookUpSkladista"
        Me.LookUpSkladista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpSkladista.Properties.DropDownRows = 10
        Me.LookUpSkladista.Properties.ImmediatePopup = True
        Me.LookUpSkladista.Properties.NullText = ""
        Me.LookUpSkladista.Properties.ShowFooter = False
        Me.LookUpSkladista.Properties.ShowHeader = False
        Me.LookUpSkladista.Size = New System.Drawing.Size(352, 20)
        Me.LookUpSkladista.TabIndex = 1
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Location = New System.Drawing.Point(18, 24)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Size = New System.Drawing.Size(52, 13)
        Me.lblSkladiste.TabIndex = 0
        Me.lblSkladiste.Text = "lblSkladiste"
        '
        'NarudzbeDobavZbirna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1103, 616)
        Me.Controls.Add(Me.gcOdredivanjeSkladistaCijena)
        Me.Controls.Add(Me.comboOpcije)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCNaruceno)
        Me.Controls.Add(Me.btnNasilnoNarucivanje)
        Me.Controls.Add(Me.ProgresStanja)
        Me.Controls.Add(Me.gcNarucivanje)
        Me.Controls.Add(Me.lblCjenovnici)
        Me.Controls.Add(Me.lblNabavka)
        Me.Controls.Add(Me.GCCjenDobav)
        Me.Controls.Add(Me.GCNabavka)
        Me.Controls.Add(Me.GCSta)
        Me.IconOptions.Icon = CType(resources.GetObject("NarudzbeDobavZbirna.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1105, 570)
        Me.Name = "NarudzbeDobavZbirna"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "NarudzbeDobavZbirna"
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm3.ResumeLayout(False)
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCNabavka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewNabavka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCCjenDobav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.gvCjenDobav, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcNarucivanje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcNarucivanje.ResumeLayout(False)
        Me.gcNarucivanje.PerformLayout()
        CType(Me.GLEPartneri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceUkupnoNaruceno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePotrebno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCNaruceno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm2.ResumeLayout(False)
        CType(Me.gvNaruceno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcOdredivanjeSkladistaCijena, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcOdredivanjeSkladistaCijena.ResumeLayout(False)
        Me.gcOdredivanjeSkladistaCijena.PerformLayout()
        CType(Me.LookUpSkladista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
