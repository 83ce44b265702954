Partial Class CjenDobavBeldeliaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CjenDobavBeldeliaForm))
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_JM.Caption = "jm"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        Me.colSKC_NC.Caption = "nc"
        Me.colSKC_NC.DisplayFormat.FormatString = "n2"
        Me.colSKC_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_NC.FieldName = "SKC_NC"
        Me.colSKC_NC.Name = "colSKC_NC"
        Me.colSKC_NC.OptionsColumn.AllowEdit = False
        Me.colSKC_NC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_NC.Visible = True
        Me.colSKC_NC.VisibleIndex = 3
        Me.colSKC_MARZA.DisplayFormat.FormatString = "n2"
        Me.colSKC_MARZA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_MARZA.FieldName = "SKC_MARZA"
        Me.colSKC_MARZA.Name = "colSKC_MARZA"
        Me.colSKC_MARZA.OptionsColumn.AllowEdit = False
        Me.colSKC_MARZA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKC_MARZA.Visible = True
        Me.colSKC_MARZA.VisibleIndex = 4
        Me.colSKC_CIJENABEZ.Caption = "cijenabez"
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENABEZ.FieldName = "SKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.Name = "colSKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENABEZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_CIJENABEZ.Visible = True
        Me.colSKC_CIJENABEZ.VisibleIndex = 5
        Me.colSKC_CIJENASA.Caption = "cijenasa"
        Me.colSKC_CIJENASA.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENASA.FieldName = "SKC_CIJENASA"
        Me.colSKC_CIJENASA.Name = "colSKC_CIJENASA"
        Me.colSKC_CIJENASA.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENASA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_CIJENASA.Visible = True
        Me.colSKC_CIJENASA.VisibleIndex = 6
        Me.colTAR_POSTO.Caption = "tarposto"
        Me.colTAR_POSTO.DisplayFormat.FormatString = "n2"
        Me.colTAR_POSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTAR_POSTO.FieldName = "TAR_POSTO"
        Me.colTAR_POSTO.Name = "colTAR_POSTO"
        Me.colTAR_POSTO.OptionsColumn.AllowEdit = False
        Me.colTAR_POSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colTAR_POSTO.Visible = True
        Me.colTAR_POSTO.VisibleIndex = 7
        Me.colSKC_MINKOL.Caption = "minkol"
        Me.colSKC_MINKOL.DisplayFormat.FormatString = "n2"
        Me.colSKC_MINKOL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_MINKOL.FieldName = "SKC_MINKOL"
        Me.colSKC_MINKOL.Name = "colSKC_MINKOL"
        Me.colSKC_MINKOL.OptionsColumn.AllowEdit = False
        Me.colSKC_MINKOL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colSKC_MAXKOL
        '
        Me.colSKC_MAXKOL.Caption = "maxkol"
        Me.colSKC_MAXKOL.DisplayFormat.FormatString = "n2"
        Me.colSKC_MAXKOL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_MAXKOL.FieldName = "SKC_MAXKOL"
        Me.colSKC_MAXKOL.Name = "colSKC_MAXKOL"
        Me.colSKC_MAXKOL.OptionsColumn.AllowEdit = False
        '
        'colSKC_AKTIVNO
        '
        Me.colSKC_AKTIVNO.Caption = "aktivn"
        Me.colSKC_AKTIVNO.FieldName = "SKC_AKTIVNO"
        Me.colSKC_AKTIVNO.Name = "colSKC_AKTIVNO"
        Me.colSKC_AKTIVNO.OptionsColumn.AllowEdit = False
        Me.colSKC_AKTIVNO.OptionsColumn.FixedWidth = True
        Me.colSKC_AKTIVNO.Width = 60
        '
        'colSKC_ATRAKTIVANOD
        '
        Me.colSKC_ATRAKTIVANOD.Caption = "atraktivanod"
        Me.colSKC_ATRAKTIVANOD.FieldName = "SKC_ATRAKTIVANOD"
        Me.colSKC_ATRAKTIVANOD.Name = "colSKC_ATRAKTIVANOD"
        Me.colSKC_ATRAKTIVANOD.OptionsColumn.AllowEdit = False
        '
        'colSKC_ATRAKTIVANDO
        '
        Me.colSKC_ATRAKTIVANDO.Caption = "atraktivando"
        Me.colSKC_ATRAKTIVANDO.FieldName = "SKC_ATRAKTIVANDO"
        Me.colSKC_ATRAKTIVANDO.Name = "colSKC_ATRAKTIVANDO"
        Me.colSKC_ATRAKTIVANDO.OptionsColumn.AllowEdit = False
        '
        'colGRUPA
        '
        Me.colGRUPA.Caption = "grupa"
        Me.colGRUPA.FieldName = "Grupa"
        Me.colGRUPA.Name = "colGRUPA"
        Me.colGRUPA.OptionsColumn.AllowEdit = False
        Me.colGRUPA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colGRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colKategorija
        '
        Me.colKategorija.Caption = "kategorija"
        Me.colKategorija.FieldName = "Kategorija"
        Me.colKategorija.Name = "colKategorija"
        Me.colKategorija.OptionsColumn.AllowEdit = False
        Me.colKategorija.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colProizvodjac
        '
        Me.colProizvodjac.Caption = "proizv"
        Me.colProizvodjac.FieldName = "Proizvodjac"
        Me.colProizvodjac.Name = "colProizvodjac"
        Me.colProizvodjac.OptionsColumn.AllowEdit = False
        Me.colProizvodjac.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUvoznik
        '
        Me.colUvoznik.Caption = "uvoznik"
        Me.colUvoznik.FieldName = "Uvoznik"
        Me.colUvoznik.Name = "colUvoznik"
        Me.colUvoznik.OptionsColumn.AllowEdit = False
        Me.colUvoznik.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colZemljaPorijekla
        '
        Me.colZemljaPorijekla.Caption = "zemlja"
        Me.colZemljaPorijekla.FieldName = "ZemljaPorijekla"
        Me.colZemljaPorijekla.Name = "colZemljaPorijekla"
        Me.colZemljaPorijekla.OptionsColumn.AllowEdit = False
        Me.colZemljaPorijekla.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_PAKOVANJE
        '
        Me.colART_PAKOVANJE.AppearanceCell.Options.UseTextOptions = True
        Me.colART_PAKOVANJE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colART_PAKOVANJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colART_PAKOVANJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colART_PAKOVANJE.Caption = "ART_PAKOVANJE"
        Me.colART_PAKOVANJE.DisplayFormat.FormatString = "n2"
        Me.colART_PAKOVANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colART_PAKOVANJE.FieldName = "ART_PAKOVANJE"
        Me.colART_PAKOVANJE.Name = "colART_PAKOVANJE"
        Me.colART_PAKOVANJE.OptionsColumn.AllowEdit = False
        Me.colART_PAKOVANJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_VRSTA
        '
        Me.colART_VRSTA.Caption = "ART_VRSTA"
        Me.colART_VRSTA.FieldName = "ART_VRSTA"
        Me.colART_VRSTA.Name = "colART_VRSTA"
        Me.colART_VRSTA.OptionsColumn.AllowEdit = False
        Me.colART_VRSTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colSKC_MINMARZA
        '
        Me.colSKC_MINMARZA.DisplayFormat.FormatString = "n2"
        Me.colSKC_MINMARZA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_MINMARZA.FieldName = "SKC_MINMARZA"
        Me.colSKC_MINMARZA.Name = "colSKC_MINMARZA"
        Me.colSKC_MINMARZA.OptionsColumn.AllowEdit = False
        Me.colSKC_MINMARZA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_MARKA
        '
        Me.colART_MARKA.FieldName = "ART_MARKA"
        Me.colART_MARKA.Name = "colART_MARKA"
        Me.colART_MARKA.OptionsColumn.AllowEdit = False
        '
        'colART_RANG
        '
        Me.colART_RANG.FieldName = "ART_RANG"
        Me.colART_RANG.Name = "colART_RANG"
        Me.colART_RANG.OptionsColumn.AllowEdit = False
        '
        'colART_ZAMJENSKI
        '
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_ZAMJENSKI.Visible = True
        Me.colART_ZAMJENSKI.VisibleIndex = 8
        '
        'colART_CARINSKATARIFA
        '
        Me.colART_CARINSKATARIFA.FieldName = "ART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.Name = "colART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.OptionsColumn.AllowEdit = False
        '
        'colSKC_ROKDATUM
        '
        Me.colSKC_ROKDATUM.AppearanceHeader.Options.UseTextOptions = True
        Me.colSKC_ROKDATUM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSKC_ROKDATUM.DisplayFormat.FormatString = "d"
        Me.colSKC_ROKDATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colSKC_ROKDATUM.FieldName = "SKC_ROKDATUM"
        Me.colSKC_ROKDATUM.Name = "colSKC_ROKDATUM"
        Me.colSKC_ROKDATUM.OptionsColumn.AllowEdit = False
        '
        'colSKC_VS
        '
        Me.colSKC_VS.FieldName = "SKC_VS"
        Me.colSKC_VS.Name = "colSKC_VS"
        Me.colSKC_VS.OptionsColumn.AllowEdit = False
        Me.colSKC_VS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colART_DATUMPRIJAVE
        '
        Me.colART_DATUMPRIJAVE.AppearanceCell.Options.UseTextOptions = True
        Me.colART_DATUMPRIJAVE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_DATUMPRIJAVE.AppearanceHeader.Options.UseTextOptions = True
        Me.colART_DATUMPRIJAVE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_DATUMPRIJAVE.DisplayFormat.FormatString = "d"
        Me.colART_DATUMPRIJAVE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colART_DATUMPRIJAVE.FieldName = "ART_DATUMPRIJAVE"
        Me.colART_DATUMPRIJAVE.Name = "colART_DATUMPRIJAVE"
        Me.colART_DATUMPRIJAVE.OptionsColumn.AllowEdit = False
        '
        'colART_NAZIV2
        '
        Me.colART_NAZIV2.FieldName = "ART_NAZIV2"
        Me.colART_NAZIV2.Name = "colART_NAZIV2"
        Me.colART_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV2.Visible = True
        Me.colART_NAZIV2.VisibleIndex = 9
        '
        'colART_GARANCIJA
        '
        Me.colART_GARANCIJA.FieldName = "ART_GARANCIJA"
        Me.colART_GARANCIJA.Name = "colART_GARANCIJA"
        Me.colART_GARANCIJA.OptionsColumn.AllowEdit = False
        Me.colART_GARANCIJA.Visible = True
        Me.colART_GARANCIJA.VisibleIndex = 10
        '
        'colART_ORGBROJ
        '
        Me.colART_ORGBROJ.FieldName = "ART_ORGBROJ"
        Me.colART_ORGBROJ.Name = "colART_ORGBROJ"
        Me.colART_ORGBROJ.OptionsColumn.AllowEdit = False
        '
        'colSKC_STANJE
        '
        Me.colSKC_STANJE.FieldName = "SKC_STANJE"
        Me.colSKC_STANJE.Name = "colSKC_STANJE"
        Me.colSKC_STANJE.OptionsColumn.AllowEdit = False
        '
        'xTP2
        '
        Me.xTP2.Controls.Add(Me.ProgressStanja)
        Me.xTP2.Controls.Add(Me.pnlUDobavljacima)
        Me.xTP2.Controls.Add(Me.gcImport)
        Me.xTP2.Controls.Add(Me.gcSetovanjeArtikla)
        Me.xTP2.Controls.Add(Me.GControl)
        Me.xTP2.Name = "xTP2"
        Me.xTP2.Size = New System.Drawing.Size(1090, 602)
        Me.xTP2.Text = "XtraTabPage2"
        '
        'ProgressStanja
        '
        Me.ProgressStanja.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressStanja.Appearance.Options.UseBackColor = True
        Me.ProgressStanja.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ProgressStanja.AppearanceCaption.Options.UseFont = True
        Me.ProgressStanja.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProgressStanja.AppearanceDescription.Options.UseFont = True
        Me.ProgressStanja.AutoHeight = True
        Me.ProgressStanja.AutoWidth = True
        Me.ProgressStanja.Caption = "Pričekajte"
        Me.ProgressStanja.Description = "Učitavanje..."
        Me.ProgressStanja.Location = New System.Drawing.Point(437, 269)
        Me.ProgressStanja.Name = "ProgressStanja"
        Me.ProgressStanja.Size = New System.Drawing.Size(112, 35)
        Me.ProgressStanja.TabIndex = 80
        Me.ProgressStanja.Text = "ProgressPanel1"
        Me.ProgressStanja.Visible = False
        '
        'pnlUDobavljacima
        '
        Me.pnlUDobavljacima.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlUDobavljacima.Appearance.Options.UseBackColor = True
        Me.pnlUDobavljacima.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlUDobavljacima.Controls.Add(Me.btnUparivanje)
        Me.pnlUDobavljacima.Controls.Add(Me.btnImport)
        Me.pnlUDobavljacima.Controls.Add(Me.cboIzborDobavljaca)
        Me.pnlUDobavljacima.Controls.Add(Me.lblCount)
        Me.pnlUDobavljacima.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlUDobavljacima.Location = New System.Drawing.Point(0, 0)
        Me.pnlUDobavljacima.Name = "pnlUDobavljacima"
        Me.pnlUDobavljacima.Size = New System.Drawing.Size(1090, 39)
        Me.pnlUDobavljacima.TabIndex = 24
        '
        'btnUparivanje
        '
        Me.btnUparivanje.Location = New System.Drawing.Point(292, 10)
        Me.btnUparivanje.Name = "btnUparivanje"
        Me.btnUparivanje.Size = New System.Drawing.Size(145, 23)
        Me.btnUparivanje.TabIndex = 24
        Me.btnUparivanje.Text = "btnUparivanje"
        '
        'btnImport
        '
        Me.btnImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImport.Location = New System.Drawing.Point(1002, 10)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(75, 23)
        Me.btnImport.TabIndex = 23
        Me.btnImport.Text = "Import"
        '
        'xTP3
        '
        Me.xTP3.Controls.Add(Me.ProgressNeaktivnih)
        Me.xTP3.Controls.Add(Me.GCNeaktivniArtikli)
        Me.xTP3.Name = "xTP3"
        Me.xTP3.Size = New System.Drawing.Size(1090, 602)
        Me.xTP3.Text = "XtraTabPage3"
        '
        'ProgressNeaktivnih
        '
        Me.ProgressNeaktivnih.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressNeaktivnih.Appearance.Options.UseBackColor = True
        Me.ProgressNeaktivnih.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ProgressNeaktivnih.AppearanceCaption.Options.UseFont = True
        Me.ProgressNeaktivnih.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProgressNeaktivnih.AppearanceDescription.Options.UseFont = True
        Me.ProgressNeaktivnih.AutoHeight = True
        Me.ProgressNeaktivnih.AutoWidth = True
        Me.ProgressNeaktivnih.Caption = "Pričekajte"
        Me.ProgressNeaktivnih.Description = "Učitavanje..."
        Me.ProgressNeaktivnih.Location = New System.Drawing.Point(458, 267)
        Me.ProgressNeaktivnih.Name = "ProgressNeaktivnih"
        Me.ProgressNeaktivnih.Size = New System.Drawing.Size(112, 35)
        Me.ProgressNeaktivnih.TabIndex = 82
        Me.ProgressNeaktivnih.TabStop = False
        Me.ProgressNeaktivnih.Text = "učitavanje"
        Me.ProgressNeaktivnih.Visible = False
        '
        'GCNeaktivniArtikli
        '
        Me.GCNeaktivniArtikli.ContextMenuStrip = Me.cm5
        Me.GCNeaktivniArtikli.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCNeaktivniArtikli.Location = New System.Drawing.Point(0, 0)
        Me.GCNeaktivniArtikli.MainView = Me.gvNeaktivniArtikli
        Me.GCNeaktivniArtikli.Name = "GCNeaktivniArtikli"
        Me.GCNeaktivniArtikli.Size = New System.Drawing.Size(1090, 602)
        Me.GCNeaktivniArtikli.TabIndex = 17
        Me.GCNeaktivniArtikli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvNeaktivniArtikli})
        '
        'cm5
        '
        Me.cm5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm5_AktivirajArtikal})
        Me.cm5.Name = "cm5"
        Me.cm5.Size = New System.Drawing.Size(180, 26)
        '
        'cm5_AktivirajArtikal
        '
        Me.cm5_AktivirajArtikal.Image = CType(resources.GetObject("cm5_AktivirajArtikal.Image"), System.Drawing.Image)
        Me.cm5_AktivirajArtikal.Name = "cm5_AktivirajArtikal"
        Me.cm5_AktivirajArtikal.Size = New System.Drawing.Size(179, 22)
        Me.cm5_AktivirajArtikal.Text = "cm5_AktivirajArtikal"
        '
        'gvNeaktivniArtikli
        '
        Me.gvNeaktivniArtikli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKC_SKLADISTEn, Me.colSKC_SIFRAn, Me.colART_KATBRn, Me.colART_NAZIVn, Me.colART_JMn, Me.colSKC_NCn, Me.colSKC_MARZAn, Me.colSKC_CIJENABEZn, Me.colSKC_CIJENASAn, Me.colTAR_POSTOn, Me.colSKC_MINKOLn, Me.colSKC_MAXKOLn, Me.colSKC_AKTIVNOn, Me.colGrupan, Me.colKategorijan, Me.colProizvodjacn, Me.colUvoznikn, Me.colZemljaPorijeklan, Me.colART_PAKOVANJEn, Me.colART_VRSTAn, Me.colSKC_MINMARZAn, Me.colART_MARKAn, Me.colART_RANGn, Me.colART_ZAMJENSKIn, Me.colSKC_VSn, Me.colART_DATUMPRIJAVEn, Me.colART_NAZIV2n, Me.colART_GARANCIJAn, Me.colART_ORGBROJn})
        Me.gvNeaktivniArtikli.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvNeaktivniArtikli.GridControl = Me.GCNeaktivniArtikli
        Me.gvNeaktivniArtikli.Name = "gvNeaktivniArtikli"
        Me.gvNeaktivniArtikli.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvNeaktivniArtikli.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvNeaktivniArtikli.OptionsLayout.StoreAllOptions = True
        Me.gvNeaktivniArtikli.OptionsLayout.StoreAppearance = True
        Me.gvNeaktivniArtikli.OptionsView.ShowAutoFilterRow = True
        Me.gvNeaktivniArtikli.OptionsView.ShowGroupedColumns = True
        Me.gvNeaktivniArtikli.OptionsView.ShowIndicator = False
        '
        'colSKC_SKLADISTEn
        '
        Me.colSKC_SKLADISTEn.FieldName = "SKC_SKLADISTE"
        Me.colSKC_SKLADISTEn.Name = "colSKC_SKLADISTEn"
        Me.colSKC_SKLADISTEn.OptionsColumn.AllowEdit = False
        Me.colSKC_SKLADISTEn.OptionsColumn.AllowFocus = False
        Me.colSKC_SKLADISTEn.OptionsColumn.ShowInCustomizationForm = False
        '
        'colSKC_SIFRAn
        '
        Me.colSKC_SIFRAn.Caption = "sifra"
        Me.colSKC_SIFRAn.FieldName = "SKC_SIFRA"
        Me.colSKC_SIFRAn.Name = "colSKC_SIFRAn"
        Me.colSKC_SIFRAn.OptionsColumn.AllowEdit = False
        Me.colSKC_SIFRAn.OptionsColumn.AllowFocus = False
        Me.colSKC_SIFRAn.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_SIFRAn.Visible = True
        Me.colSKC_SIFRAn.VisibleIndex = 0
        '
        'colART_KATBRn
        '
        Me.colART_KATBRn.Caption = "katbr"
        Me.colART_KATBRn.FieldName = "ART_KATBR"
        Me.colART_KATBRn.Name = "colART_KATBRn"
        Me.colART_KATBRn.OptionsColumn.AllowEdit = False
        Me.colART_KATBRn.OptionsColumn.AllowFocus = False
        Me.colART_KATBRn.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_NAZIVn
        '
        Me.colART_NAZIVn.Caption = "naziv"
        Me.colART_NAZIVn.FieldName = "ART_NAZIV"
        Me.colART_NAZIVn.Name = "colART_NAZIVn"
        Me.colART_NAZIVn.OptionsColumn.AllowEdit = False
        Me.colART_NAZIVn.OptionsColumn.AllowFocus = False
        Me.colART_NAZIVn.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIVn.Visible = True
        Me.colART_NAZIVn.VisibleIndex = 1
        '
        'colART_JMn
        '
        Me.colART_JMn.Caption = "jm"
        Me.colART_JMn.FieldName = "ART_JM"
        Me.colART_JMn.Name = "colART_JMn"
        Me.colART_JMn.OptionsColumn.AllowEdit = False
        Me.colART_JMn.OptionsColumn.AllowFocus = False
        Me.colART_JMn.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JMn.Visible = True
        Me.colART_JMn.VisibleIndex = 2
        '
        'colSKC_NCn
        '
        Me.colSKC_NCn.Caption = "nc"
        Me.colSKC_NCn.DisplayFormat.FormatString = "n2"
        Me.colSKC_NCn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_NCn.FieldName = "SKC_NC"
        Me.colSKC_NCn.Name = "colSKC_NCn"
        Me.colSKC_NCn.OptionsColumn.AllowEdit = False
        Me.colSKC_NCn.OptionsColumn.AllowFocus = False
        Me.colSKC_NCn.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_NCn.Visible = True
        Me.colSKC_NCn.VisibleIndex = 3
        '
        'colSKC_MARZAn
        '
        Me.colSKC_MARZAn.DisplayFormat.FormatString = "n2"
        Me.colSKC_MARZAn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_MARZAn.FieldName = "SKC_MARZA"
        Me.colSKC_MARZAn.Name = "colSKC_MARZAn"
        Me.colSKC_MARZAn.OptionsColumn.AllowEdit = False
        Me.colSKC_MARZAn.OptionsColumn.AllowFocus = False
        Me.colSKC_MARZAn.Visible = True
        Me.colSKC_MARZAn.VisibleIndex = 4
        '
        'colSKC_CIJENABEZn
        '
        Me.colSKC_CIJENABEZn.Caption = "cijenabez"
        Me.colSKC_CIJENABEZn.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENABEZn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENABEZn.FieldName = "SKC_CIJENABEZ"
        Me.colSKC_CIJENABEZn.Name = "colSKC_CIJENABEZn"
        Me.colSKC_CIJENABEZn.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENABEZn.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENABEZn.Visible = True
        Me.colSKC_CIJENABEZn.VisibleIndex = 5
        '
        'colSKC_CIJENASAn
        '
        Me.colSKC_CIJENASAn.Caption = "cijenasa"
        Me.colSKC_CIJENASAn.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENASAn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENASAn.FieldName = "SKC_CIJENASA"
        Me.colSKC_CIJENASAn.Name = "colSKC_CIJENASAn"
        Me.colSKC_CIJENASAn.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENASAn.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENASAn.Visible = True
        Me.colSKC_CIJENASAn.VisibleIndex = 6
        '
        'colTAR_POSTOn
        '
        Me.colTAR_POSTOn.Caption = "tarposto"
        Me.colTAR_POSTOn.DisplayFormat.FormatString = "n2"
        Me.colTAR_POSTOn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTAR_POSTOn.FieldName = "TAR_POSTO"
        Me.colTAR_POSTOn.Name = "colTAR_POSTOn"
        Me.colTAR_POSTOn.OptionsColumn.AllowEdit = False
        Me.colTAR_POSTOn.OptionsColumn.AllowFocus = False
        Me.colTAR_POSTOn.Visible = True
        Me.colTAR_POSTOn.VisibleIndex = 7
        '
        'colSKC_MINKOLn
        '
        Me.colSKC_MINKOLn.Caption = "minkol"
        Me.colSKC_MINKOLn.DisplayFormat.FormatString = "n2"
        Me.colSKC_MINKOLn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_MINKOLn.FieldName = "SKC_MINKOL"
        Me.colSKC_MINKOLn.Name = "colSKC_MINKOLn"
        Me.colSKC_MINKOLn.OptionsColumn.AllowEdit = False
        Me.colSKC_MINKOLn.OptionsColumn.AllowFocus = False
        '
        'colSKC_MAXKOLn
        '
        Me.colSKC_MAXKOLn.Caption = "maxkol"
        Me.colSKC_MAXKOLn.DisplayFormat.FormatString = "n2"
        Me.colSKC_MAXKOLn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_MAXKOLn.FieldName = "SKC_MAXKOL"
        Me.colSKC_MAXKOLn.Name = "colSKC_MAXKOLn"
        Me.colSKC_MAXKOLn.OptionsColumn.AllowEdit = False
        Me.colSKC_MAXKOLn.OptionsColumn.AllowFocus = False
        '
        'colSKC_AKTIVNOn
        '
        Me.colSKC_AKTIVNOn.Caption = "aktivn"
        Me.colSKC_AKTIVNOn.FieldName = "SKC_AKTIVNO"
        Me.colSKC_AKTIVNOn.Name = "colSKC_AKTIVNOn"
        Me.colSKC_AKTIVNOn.OptionsColumn.AllowEdit = False
        Me.colSKC_AKTIVNOn.OptionsColumn.AllowFocus = False
        Me.colSKC_AKTIVNOn.OptionsColumn.FixedWidth = True
        Me.colSKC_AKTIVNOn.Width = 60
        '
        'colGrupan
        '
        Me.colGrupan.Caption = "grupa"
        Me.colGrupan.FieldName = "Grupa"
        Me.colGrupan.Name = "colGrupan"
        Me.colGrupan.OptionsColumn.AllowEdit = False
        Me.colGrupan.OptionsColumn.AllowFocus = False
        Me.colGrupan.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colKategorijan
        '
        Me.colKategorijan.Caption = "kategorija"
        Me.colKategorijan.FieldName = "Kategorija"
        Me.colKategorijan.Name = "colKategorijan"
        Me.colKategorijan.OptionsColumn.AllowEdit = False
        Me.colKategorijan.OptionsColumn.AllowFocus = False
        Me.colKategorijan.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colProizvodjacn
        '
        Me.colProizvodjacn.Caption = "proizv"
        Me.colProizvodjacn.FieldName = "Proizvodjac"
        Me.colProizvodjacn.Name = "colProizvodjacn"
        Me.colProizvodjacn.OptionsColumn.AllowEdit = False
        Me.colProizvodjacn.OptionsColumn.AllowFocus = False
        '
        'colUvoznikn
        '
        Me.colUvoznikn.Caption = "uvoznik"
        Me.colUvoznikn.FieldName = "Uvoznik"
        Me.colUvoznikn.Name = "colUvoznikn"
        Me.colUvoznikn.OptionsColumn.AllowEdit = False
        Me.colUvoznikn.OptionsColumn.AllowFocus = False
        '
        'colZemljaPorijeklan
        '
        Me.colZemljaPorijeklan.Caption = "zemlja"
        Me.colZemljaPorijeklan.FieldName = "ZemljaPorijekla"
        Me.colZemljaPorijeklan.Name = "colZemljaPorijeklan"
        Me.colZemljaPorijeklan.OptionsColumn.AllowEdit = False
        Me.colZemljaPorijeklan.OptionsColumn.AllowFocus = False
        '
        'colART_PAKOVANJEn
        '
        Me.colART_PAKOVANJEn.AppearanceCell.Options.UseTextOptions = True
        Me.colART_PAKOVANJEn.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colART_PAKOVANJEn.AppearanceHeader.Options.UseTextOptions = True
        Me.colART_PAKOVANJEn.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colART_PAKOVANJEn.Caption = "ART_PAKOVANJE"
        Me.colART_PAKOVANJEn.DisplayFormat.FormatString = "n2"
        Me.colART_PAKOVANJEn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colART_PAKOVANJEn.FieldName = "ART_PAKOVANJE"
        Me.colART_PAKOVANJEn.Name = "colART_PAKOVANJEn"
        Me.colART_PAKOVANJEn.OptionsColumn.AllowEdit = False
        Me.colART_PAKOVANJEn.OptionsColumn.AllowFocus = False
        '
        'colART_VRSTAn
        '
        Me.colART_VRSTAn.Caption = "ART_VRSTA"
        Me.colART_VRSTAn.FieldName = "ART_VRSTA"
        Me.colART_VRSTAn.Name = "colART_VRSTAn"
        Me.colART_VRSTAn.OptionsColumn.AllowEdit = False
        Me.colART_VRSTAn.OptionsColumn.AllowFocus = False
        '
        'colSKC_MINMARZAn
        '
        Me.colSKC_MINMARZAn.DisplayFormat.FormatString = "n2"
        Me.colSKC_MINMARZAn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_MINMARZAn.FieldName = "SKC_MINMARZA"
        Me.colSKC_MINMARZAn.Name = "colSKC_MINMARZAn"
        Me.colSKC_MINMARZAn.OptionsColumn.AllowEdit = False
        Me.colSKC_MINMARZAn.OptionsColumn.AllowFocus = False
        '
        'colART_MARKAn
        '
        Me.colART_MARKAn.FieldName = "ART_MARKA"
        Me.colART_MARKAn.Name = "colART_MARKAn"
        Me.colART_MARKAn.OptionsColumn.AllowEdit = False
        Me.colART_MARKAn.OptionsColumn.AllowFocus = False
        '
        'colART_RANGn
        '
        Me.colART_RANGn.FieldName = "ART_RANG"
        Me.colART_RANGn.Name = "colART_RANGn"
        Me.colART_RANGn.OptionsColumn.AllowEdit = False
        Me.colART_RANGn.OptionsColumn.AllowFocus = False
        '
        'colART_ZAMJENSKIn
        '
        Me.colART_ZAMJENSKIn.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKIn.Name = "colART_ZAMJENSKIn"
        Me.colART_ZAMJENSKIn.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKIn.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKIn.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_ZAMJENSKIn.Visible = True
        Me.colART_ZAMJENSKIn.VisibleIndex = 8
        '
        'colSKC_VSn
        '
        Me.colSKC_VSn.FieldName = "SKC_VS"
        Me.colSKC_VSn.Name = "colSKC_VSn"
        Me.colSKC_VSn.OptionsColumn.AllowEdit = False
        Me.colSKC_VSn.OptionsColumn.AllowFocus = False
        Me.colSKC_VSn.OptionsColumn.ShowInCustomizationForm = False
        '
        'colART_DATUMPRIJAVEn
        '
        Me.colART_DATUMPRIJAVEn.AppearanceCell.Options.UseTextOptions = True
        Me.colART_DATUMPRIJAVEn.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_DATUMPRIJAVEn.AppearanceHeader.Options.UseTextOptions = True
        Me.colART_DATUMPRIJAVEn.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_DATUMPRIJAVEn.DisplayFormat.FormatString = "d"
        Me.colART_DATUMPRIJAVEn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colART_DATUMPRIJAVEn.FieldName = "ART_DATUMPRIJAVE"
        Me.colART_DATUMPRIJAVEn.Name = "colART_DATUMPRIJAVEn"
        Me.colART_DATUMPRIJAVEn.OptionsColumn.AllowEdit = False
        Me.colART_DATUMPRIJAVEn.OptionsColumn.AllowFocus = False
        '
        'colART_NAZIV2n
        '
        Me.colART_NAZIV2n.FieldName = "ART_NAZIV2"
        Me.colART_NAZIV2n.Name = "colART_NAZIV2n"
        Me.colART_NAZIV2n.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV2n.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV2n.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV2n.Visible = True
        Me.colART_NAZIV2n.VisibleIndex = 9
        '
        'colART_GARANCIJAn
        '
        Me.colART_GARANCIJAn.FieldName = "ART_GARANCIJA"
        Me.colART_GARANCIJAn.Name = "colART_GARANCIJAn"
        Me.colART_GARANCIJAn.OptionsColumn.AllowEdit = False
        Me.colART_GARANCIJAn.OptionsColumn.AllowFocus = False
        Me.colART_GARANCIJAn.Visible = True
        Me.colART_GARANCIJAn.VisibleIndex = 10
        '
        'colART_ORGBROJn
        '
        Me.colART_ORGBROJn.FieldName = "ART_ORGBROJ"
        Me.colART_ORGBROJn.Name = "colART_ORGBROJn"
        Me.colART_ORGBROJn.OptionsColumn.AllowEdit = False
        Me.colART_ORGBROJn.OptionsColumn.AllowFocus = False
        '
        'SplitContainerTP1
        '
        Me.SplitContainerTP1.Horizontal = False
        Me.SplitContainerTP1.Location = New System.Drawing.Point(328, 31)
        Me.SplitContainerTP1.Name = "SplitContainerTP1"
        '
        'SplitContainerTP1.Panel1
        '
        Me.SplitContainerTP1.Panel1.Controls.Add(Me.GCCijene)
        Me.SplitContainerTP1.Panel1.Text = "Panel1"
        '
        'SplitContainerTP1.Panel2
        '
        Me.SplitContainerTP1.Panel2.Controls.Add(Me.xTCArtikal)
        Me.SplitContainerTP1.Panel2.Text = "Panel2"
        Me.SplitContainerTP1.Size = New System.Drawing.Size(694, 494)
        Me.SplitContainerTP1.SplitterPosition = 279
        Me.SplitContainerTP1.TabIndex = 82
        '
        'CjenDobavBeldeliaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1116, 679)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("CjenDobavBeldeliaForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(950, 570)
        Me.Name = "CjenDobavBeldeliaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CjenDobavBeldeliaForm"
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.gvCjeneDobavljaca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcImport.ResumeLayout(False)
        Me.gcImport.PerformLayout()
        CType(Me.txtLozinkaCertifikata.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertifikat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDobavljac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOstalo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWebServisi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLEDobav.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIzborDobavljaca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSetovanjeArtikla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSetovanjeArtikla.ResumeLayout(False)
        Me.gcSetovanjeArtikla.PerformLayout()
        CType(Me.rgNacinCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMarza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNCNeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProdajnaCijenaFiksirana.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReferentnaCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDogovorenaCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        CType(Me.gcSetovanjeArtiklaCjen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSetovanjeArtiklaCjen.ResumeLayout(False)
        Me.gcSetovanjeArtiklaCjen.PerformLayout()
        CType(Me.chkPrenesiDogovorenuuCjenDobav.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAktivan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgNacinCijenaCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPCCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVPCCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMarzaPosCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNCNetoCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProdajnaCijenaFiksiranaCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopustPosCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNCCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReferentnaCijenaCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDogovorenaCijenaCjen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTCArtikal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTCArtikal.ResumeLayout(False)
        Me.xTPArtikalInfo.ResumeLayout(False)
        Me.xTPArtikalInfo.PerformLayout()
        CType(Me.GCArtikalInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm2.ResumeLayout(False)
        CType(Me.gvArtikalInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTPNabavka.ResumeLayout(False)
        CType(Me.GCNabavka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewNabavka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTPCjenDobav.ResumeLayout(False)
        CType(Me.GCCjenDobav2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm4.ResumeLayout(False)
        CType(Me.gvCjenDobav2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcOdredivanjeSkladistaCijena, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcOdredivanjeSkladistaCijena.ResumeLayout(False)
        Me.gcOdredivanjeSkladistaCijena.PerformLayout()
        CType(Me.LookUpSkladista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCCijene, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm3.ResumeLayout(False)
        CType(Me.gvCijene, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTP2.ResumeLayout(False)
        CType(Me.pnlUDobavljacima, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlUDobavljacima.ResumeLayout(False)
        Me.pnlUDobavljacima.PerformLayout()
        Me.xTP3.ResumeLayout(False)
        CType(Me.GCNeaktivniArtikli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm5.ResumeLayout(False)
        CType(Me.gvNeaktivniArtikli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerTP1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerTP1.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerTP1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerTP1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerTP1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerTP1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
