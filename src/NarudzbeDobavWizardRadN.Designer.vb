<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NarudzbeDobavWizardRadN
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
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemProgress = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.GCZagRN = New DevExpress.XtraGrid.GridControl()
        Me.GVZagRN = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProizvodi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PodVD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJEDNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OTAC_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkladisteNaziv2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_SMJENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_TKM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOznaka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_REAL_UGOVORID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_STATVRIJEDNOST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_NACIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_FAKIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_FAKPOPUST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_OTACID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_CARINSKATARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POS_UDIOZAVODA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_UNESENIBARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTANJE2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZANARUCIT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpSkladista = New DevExpress.XtraEditors.LookUpEdit()
        Me.rgKolicinaNarudzbe = New DevExpress.XtraEditors.RadioGroup()
        Me.GCKolicina = New DevExpress.XtraEditors.GroupControl()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZagRN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVZagRN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpSkladista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgKolicinaNarudzbe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCKolicina, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCKolicina.SuspendLayout()
        Me.SuspendLayout()
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        '
        'RepositoryItemProgress
        '
        Me.RepositoryItemProgress.EndColor = System.Drawing.Color.Green
        Me.RepositoryItemProgress.Name = "RepositoryItemProgress"
        Me.RepositoryItemProgress.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        Me.RepositoryItemProgress.ReadOnly = True
        Me.RepositoryItemProgress.ShowTitle = True
        Me.RepositoryItemProgress.StartColor = System.Drawing.Color.Red
        '
        'GCZagRN
        '
        Me.GCZagRN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCZagRN.Location = New System.Drawing.Point(9, 74)
        Me.GCZagRN.MainView = Me.GVZagRN
        Me.GCZagRN.Margin = New System.Windows.Forms.Padding(0)
        Me.GCZagRN.Name = "GCZagRN"
        Me.GCZagRN.Size = New System.Drawing.Size(1134, 447)
        Me.GCZagRN.TabIndex = 2
        Me.GCZagRN.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZagRN})
        '
        'GVZagRN
        '
        Me.GVZagRN.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colDOCFLAG, Me.colRMZ_SKLADISTE, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colProizvodi, Me.colRMZ_VD, Me.colRMZ_PodVD, Me.colRMZ_KNJIZENO, Me.colRMZ_VN, Me.colRMZ_NALOG, Me.colRMZ_DATNALOG, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_OTAC_ID, Me.colRMZ_DDC, Me.colRMZ_SKLADISTE2, Me.colSkladisteNaziv2, Me.colRMZ_POS_SMJENA, Me.colRMZ_PARTNER, Me.colPARTNERNAZIV, Me.colRMZ_TKM, Me.colRMZ_DOKPRATECI, Me.colRMZ_STATUS, Me.colRMZ_DATDOKPRATECI, Me.colOznaka, Me.colRMZ_REAL_UGOVORID, Me.colRMZ_STATVRIJEDNOST, Me.colRMZ_ISPORUKA_NACIN, Me.colRMZ_FAKIZNOS, Me.colRMZ_FAKPOPUST, Me.colRMZ_NAPOMENA})
        Me.GVZagRN.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZagRN.GridControl = Me.GCZagRN
        Me.GVZagRN.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_SKLADISTE", Nothing, "", 0)})
        Me.GVZagRN.IndicatorWidth = 30
        Me.GVZagRN.Name = "GVZagRN"
        Me.GVZagRN.OptionsBehavior.Editable = False
        Me.GVZagRN.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVZagRN.OptionsBehavior.ReadOnly = True
        Me.GVZagRN.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZagRN.OptionsFilter.AllowFilterEditor = False
        Me.GVZagRN.OptionsLayout.StoreAllOptions = True
        Me.GVZagRN.OptionsLayout.StoreAppearance = True
        Me.GVZagRN.OptionsNavigation.UseTabKey = False
        Me.GVZagRN.OptionsSelection.MultiSelect = True
        Me.GVZagRN.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GVZagRN.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVZagRN.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVZagRN.OptionsView.ShowAutoFilterRow = True
        Me.GVZagRN.OptionsView.ShowGroupPanel = False
        Me.GVZagRN.OptionsView.ShowIndicator = False
        Me.GVZagRN.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DATDOK, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "ID"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colDOCFLAG
        '
        Me.colDOCFLAG.ColumnEdit = Me.Rep_ImageCombo
        Me.colDOCFLAG.FieldName = "DOCFLAG"
        Me.colDOCFLAG.Name = "colDOCFLAG"
        Me.colDOCFLAG.OptionsColumn.AllowEdit = False
        Me.colDOCFLAG.OptionsColumn.AllowFocus = False
        Me.colDOCFLAG.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDOCFLAG.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDOCFLAG.OptionsColumn.AllowMove = False
        Me.colDOCFLAG.OptionsColumn.AllowShowHide = False
        Me.colDOCFLAG.OptionsColumn.AllowSize = False
        Me.colDOCFLAG.OptionsColumn.FixedWidth = True
        Me.colDOCFLAG.OptionsColumn.ShowCaption = False
        Me.colDOCFLAG.OptionsColumn.ShowInCustomizationForm = False
        Me.colDOCFLAG.Visible = True
        Me.colDOCFLAG.VisibleIndex = 2
        Me.colDOCFLAG.Width = 39
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_SKLADISTE.Visible = True
        Me.colRMZ_SKLADISTE.VisibleIndex = 1
        Me.colRMZ_SKLADISTE.Width = 90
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
        Me.colRMZ_DOK.VisibleIndex = 3
        Me.colRMZ_DOK.Width = 85
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 4
        Me.colRMZ_DATDOK.Width = 90
        '
        'colProizvodi
        '
        Me.colProizvodi.FieldName = "Proizvodi"
        Me.colProizvodi.Name = "colProizvodi"
        Me.colProizvodi.OptionsColumn.AllowEdit = False
        Me.colProizvodi.OptionsColumn.AllowFocus = False
        Me.colProizvodi.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colProizvodi.Visible = True
        Me.colProizvodi.VisibleIndex = 5
        Me.colProizvodi.Width = 100
        '
        'colRMZ_VD
        '
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_PodVD
        '
        Me.colRMZ_PodVD.FieldName = "RMZ_PodVD"
        Me.colRMZ_PodVD.Name = "colRMZ_PodVD"
        Me.colRMZ_PodVD.OptionsColumn.AllowEdit = False
        Me.colRMZ_PodVD.OptionsColumn.AllowFocus = False
        Me.colRMZ_PodVD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PodVD.Width = 258
        '
        'colRMZ_KNJIZENO
        '
        Me.colRMZ_KNJIZENO.FieldName = "RMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.Name = "colRMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowEdit = False
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowFocus = False
        Me.colRMZ_KNJIZENO.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_VN
        '
        Me.colRMZ_VN.FieldName = "RMZ_VN"
        Me.colRMZ_VN.Name = "colRMZ_VN"
        Me.colRMZ_VN.OptionsColumn.AllowEdit = False
        Me.colRMZ_VN.OptionsColumn.AllowFocus = False
        Me.colRMZ_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_NALOG
        '
        Me.colRMZ_NALOG.FieldName = "RMZ_NALOG"
        Me.colRMZ_NALOG.Name = "colRMZ_NALOG"
        Me.colRMZ_NALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_NALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_DATNALOG
        '
        Me.colRMZ_DATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATNALOG.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATNALOG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATNALOG.FieldName = "RMZ_DATNALOG"
        Me.colRMZ_DATNALOG.Name = "colRMZ_DATNALOG"
        Me.colRMZ_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATNALOG.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 6
        Me.colRMZ_OBRJED.Width = 114
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOBRJEDNAZIV.Visible = True
        Me.colOBRJEDNAZIV.VisibleIndex = 7
        Me.colOBRJEDNAZIV.Width = 119
        '
        'colRMZ_OTAC_ID
        '
        Me.colRMZ_OTAC_ID.FieldName = "RMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.Name = "colRMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_OTAC_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_OTAC_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_DDC
        '
        Me.colRMZ_DDC.FieldName = "RMZ_DDC"
        Me.colRMZ_DDC.Name = "colRMZ_DDC"
        Me.colRMZ_DDC.OptionsColumn.AllowEdit = False
        Me.colRMZ_DDC.OptionsColumn.AllowFocus = False
        Me.colRMZ_DDC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_SKLADISTE2
        '
        Me.colRMZ_SKLADISTE2.FieldName = "RMZ_SKLADISTE2"
        Me.colRMZ_SKLADISTE2.Name = "colRMZ_SKLADISTE2"
        Me.colRMZ_SKLADISTE2.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE2.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE2.Visible = True
        Me.colRMZ_SKLADISTE2.VisibleIndex = 8
        Me.colRMZ_SKLADISTE2.Width = 87
        '
        'colSkladisteNaziv2
        '
        Me.colSkladisteNaziv2.FieldName = "SkladisteNaziv2"
        Me.colSkladisteNaziv2.Name = "colSkladisteNaziv2"
        Me.colSkladisteNaziv2.OptionsColumn.AllowEdit = False
        Me.colSkladisteNaziv2.OptionsColumn.AllowFocus = False
        Me.colSkladisteNaziv2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_POS_SMJENA
        '
        Me.colRMZ_POS_SMJENA.Caption = "progress"
        Me.colRMZ_POS_SMJENA.ColumnEdit = Me.RepositoryItemProgress
        Me.colRMZ_POS_SMJENA.FieldName = "RMZ_POS_SMJENA"
        Me.colRMZ_POS_SMJENA.Name = "colRMZ_POS_SMJENA"
        Me.colRMZ_POS_SMJENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_SMJENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_SMJENA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRMZ_POS_SMJENA.OptionsColumn.ReadOnly = True
        Me.colRMZ_POS_SMJENA.Visible = True
        Me.colRMZ_POS_SMJENA.VisibleIndex = 9
        Me.colRMZ_POS_SMJENA.Width = 98
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPARTNERNAZIV
        '
        Me.colPARTNERNAZIV.FieldName = "PARTNERNAZIV"
        Me.colPARTNERNAZIV.Name = "colPARTNERNAZIV"
        Me.colPARTNERNAZIV.OptionsColumn.AllowEdit = False
        Me.colPARTNERNAZIV.OptionsColumn.AllowFocus = False
        Me.colPARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_TKM
        '
        Me.colRMZ_TKM.FieldName = "RMZ_TKM"
        Me.colRMZ_TKM.Name = "colRMZ_TKM"
        Me.colRMZ_TKM.OptionsColumn.AllowEdit = False
        Me.colRMZ_TKM.OptionsColumn.AllowFocus = False
        Me.colRMZ_TKM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_DOKPRATECI
        '
        Me.colRMZ_DOKPRATECI.FieldName = "RMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.Name = "colRMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOKPRATECI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_STATUS
        '
        Me.colRMZ_STATUS.Caption = "Status"
        Me.colRMZ_STATUS.FieldName = "STATUS"
        Me.colRMZ_STATUS.Name = "colRMZ_STATUS"
        Me.colRMZ_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMZ_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMZ_STATUS.OptionsColumn.FixedWidth = True
        Me.colRMZ_STATUS.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_STATUS.Width = 50
        '
        'colRMZ_DATDOKPRATECI
        '
        Me.colRMZ_DATDOKPRATECI.Caption = "datzavr"
        Me.colRMZ_DATDOKPRATECI.FieldName = "RMZ_DATDOKPRATECI"
        Me.colRMZ_DATDOKPRATECI.Name = "colRMZ_DATDOKPRATECI"
        Me.colRMZ_DATDOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOKPRATECI.OptionsColumn.AllowFocus = False
        '
        'colOznaka
        '
        Me.colOznaka.Caption = "oznaka"
        Me.colOznaka.FieldName = "RMZ_POS_SIFRAOSIGURANJA"
        Me.colOznaka.Name = "colOznaka"
        Me.colOznaka.OptionsColumn.AllowEdit = False
        Me.colOznaka.OptionsColumn.AllowFocus = False
        Me.colOznaka.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_REAL_UGOVORID
        '
        Me.colRMZ_REAL_UGOVORID.FieldName = "RMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.Name = "colRMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowEdit = False
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowFocus = False
        Me.colRMZ_REAL_UGOVORID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_STATVRIJEDNOST
        '
        Me.colRMZ_STATVRIJEDNOST.FieldName = "RMZ_STATVRIJEDNOST"
        Me.colRMZ_STATVRIJEDNOST.Name = "colRMZ_STATVRIJEDNOST"
        Me.colRMZ_STATVRIJEDNOST.OptionsColumn.AllowEdit = False
        Me.colRMZ_STATVRIJEDNOST.OptionsColumn.AllowFocus = False
        Me.colRMZ_STATVRIJEDNOST.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_STATVRIJEDNOST.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_ISPORUKA_NACIN
        '
        Me.colRMZ_ISPORUKA_NACIN.Caption = "Skart"
        Me.colRMZ_ISPORUKA_NACIN.FieldName = "RMZ_ISPORUKA_NACIN"
        Me.colRMZ_ISPORUKA_NACIN.Name = "colRMZ_ISPORUKA_NACIN"
        Me.colRMZ_ISPORUKA_NACIN.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_NACIN.OptionsColumn.AllowFocus = False
        '
        'colRMZ_FAKIZNOS
        '
        Me.colRMZ_FAKIZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_FAKIZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_FAKIZNOS.DisplayFormat.FormatString = "0.00%"
        Me.colRMZ_FAKIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_FAKIZNOS.FieldName = "RMZ_FAKIZNOS"
        Me.colRMZ_FAKIZNOS.Name = "colRMZ_FAKIZNOS"
        Me.colRMZ_FAKIZNOS.OptionsColumn.AllowEdit = False
        Me.colRMZ_FAKIZNOS.OptionsColumn.AllowFocus = False
        '
        'colRMZ_FAKPOPUST
        '
        Me.colRMZ_FAKPOPUST.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_FAKPOPUST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_FAKPOPUST.DisplayFormat.FormatString = "0.00%"
        Me.colRMZ_FAKPOPUST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_FAKPOPUST.FieldName = "RMZ_FAKPOPUST"
        Me.colRMZ_FAKPOPUST.Name = "colRMZ_FAKPOPUST"
        Me.colRMZ_FAKPOPUST.OptionsColumn.AllowEdit = False
        Me.colRMZ_FAKPOPUST.OptionsColumn.AllowFocus = False
        '
        'colRMZ_NAPOMENA
        '
        Me.colRMZ_NAPOMENA.Caption = "Napomena"
        Me.colRMZ_NAPOMENA.FieldName = "RMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.MinWidth = 21
        Me.colRMZ_NAPOMENA.Name = "colRMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(9, 524)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 63
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Appearance.Options.UseTextOptions = True
        Me.btnNext.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnNext.Location = New System.Drawing.Point(1047, 524)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(96, 32)
        Me.btnNext.TabIndex = 64
        Me.btnNext.Text = "btnNext"
        '
        'GridView1
        '
        Me.GridView1.Name = "GridView1"
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(977, 141)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(612, 424)
        Me.GCSta.TabIndex = 65
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colRMS_NC, Me.colRMS_IZLAZNV, Me.colRMS_TARIFA, Me.colRMS_POREZ, Me.colRMS_STATUS, Me.colRMS_OTACID, Me.colART_ZAMJENSKI, Me.colART_CARINSKATARIFA, Me.colRMS_POS_UDIOZAVODA, Me.colRMS_UNESENIBARKOD, Me.colRMS_VPC, Me.colRMS_IZLAZVPV, Me.colRMS_IZLAZ, Me.colSTANJE, Me.colSTANJE2, Me.colZANARUCIT})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.IndicatorWidth = 30
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsCustomization.AllowGroup = False
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsFilter.AllowFilterEditor = False
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colRMS_ID
        '
        Me.colRMS_ID.Caption = "ID"
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 68
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 120
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        Me.colART_JM.Width = 60
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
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
        Me.colRMS_NC.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colRMS_NC.Visible = True
        Me.colRMS_NC.VisibleIndex = 4
        '
        'colRMS_IZLAZNV
        '
        Me.colRMS_IZLAZNV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZNV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZNV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZNV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZNV.FieldName = "RMS_IZLAZNV"
        Me.colRMS_IZLAZNV.Name = "colRMS_IZLAZNV"
        Me.colRMS_IZLAZNV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZNV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZNV", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colRMS_IZLAZNV.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colRMS_IZLAZNV.Visible = True
        Me.colRMS_IZLAZNV.VisibleIndex = 5
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_POREZ
        '
        Me.colRMS_POREZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_POREZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        '
        'colRMS_STATUS
        '
        Me.colRMS_STATUS.FieldName = "RMS_STATUS"
        Me.colRMS_STATUS.Name = "colRMS_STATUS"
        Me.colRMS_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMS_STATUS.OptionsColumn.AllowFocus = False
        '
        'colRMS_OTACID
        '
        Me.colRMS_OTACID.FieldName = "RMS_OTACID"
        Me.colRMS_OTACID.Name = "colRMS_OTACID"
        Me.colRMS_OTACID.OptionsColumn.AllowEdit = False
        Me.colRMS_OTACID.OptionsColumn.AllowFocus = False
        Me.colRMS_OTACID.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_OTACID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_ZAMJENSKI
        '
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_CARINSKATARIFA
        '
        Me.colART_CARINSKATARIFA.FieldName = "ART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.Name = "colART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.OptionsColumn.AllowEdit = False
        Me.colART_CARINSKATARIFA.OptionsColumn.AllowFocus = False
        Me.colART_CARINSKATARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_POS_UDIOZAVODA
        '
        Me.colRMS_POS_UDIOZAVODA.FieldName = "RMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.Name = "colRMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_UDIOZAVODA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_UNESENIBARKOD
        '
        Me.colRMS_UNESENIBARKOD.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.Name = "colRMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        Me.colRMS_UNESENIBARKOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        '
        'colRMS_IZLAZVPV
        '
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZVPV.FieldName = "RMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.Name = "colRMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZVPV", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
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
        Me.colRMS_IZLAZ.Width = 89
        '
        'colSTANJE
        '
        Me.colSTANJE.Caption = "Stanje"
        Me.colSTANJE.DisplayFormat.FormatString = "n2"
        Me.colSTANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTANJE.FieldName = "STANJE"
        Me.colSTANJE.Name = "colSTANJE"
        Me.colSTANJE.OptionsColumn.AllowEdit = False
        Me.colSTANJE.OptionsColumn.AllowFocus = False
        Me.colSTANJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colSTANJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "STANJE", "{0:n2}")})
        Me.colSTANJE.Visible = True
        Me.colSTANJE.VisibleIndex = 6
        '
        'colSTANJE2
        '
        Me.colSTANJE2.Caption = "Stanje 2"
        Me.colSTANJE2.DisplayFormat.FormatString = "n2"
        Me.colSTANJE2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTANJE2.FieldName = "STANJE2"
        Me.colSTANJE2.Name = "colSTANJE2"
        Me.colSTANJE2.OptionsColumn.AllowEdit = False
        Me.colSTANJE2.OptionsColumn.AllowFocus = False
        Me.colSTANJE2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colSTANJE2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "STANJE2", "{0:n2}")})
        Me.colSTANJE2.Visible = True
        Me.colSTANJE2.VisibleIndex = 7
        '
        'colZANARUCIT
        '
        Me.colZANARUCIT.Caption = "Naručit"
        Me.colZANARUCIT.DisplayFormat.FormatString = "n2"
        Me.colZANARUCIT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZANARUCIT.FieldName = "ZANARUCIT"
        Me.colZANARUCIT.Name = "colZANARUCIT"
        Me.colZANARUCIT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colZANARUCIT.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ZANARUCIT", "{0:n2}")})
        Me.colZANARUCIT.Visible = True
        Me.colZANARUCIT.VisibleIndex = 8
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack.Appearance.Options.UseTextOptions = True
        Me.btnBack.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnBack.Location = New System.Drawing.Point(945, 524)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(96, 32)
        Me.btnBack.TabIndex = 64
        Me.btnBack.Text = "btnBack"
        '
        'LookUpSkladista
        '
        Me.LookUpSkladista.EnterMoveNextControl = True
        Me.LookUpSkladista.Location = New System.Drawing.Point(9, 49)
        Me.LookUpSkladista.Name = "LookUpSkladista"
        Me.LookUpSkladista.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpSkladista.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpSkladista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpSkladista.Properties.DropDownRows = 10
        Me.LookUpSkladista.Properties.NullText = ""
        Me.LookUpSkladista.Properties.ShowFooter = False
        Me.LookUpSkladista.Properties.ShowHeader = False
        Me.LookUpSkladista.Size = New System.Drawing.Size(235, 20)
        Me.LookUpSkladista.TabIndex = 66
        '
        'rgKolicinaNarudzbe
        '
        Me.rgKolicinaNarudzbe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgKolicinaNarudzbe.EnterMoveNextControl = True
        Me.rgKolicinaNarudzbe.Location = New System.Drawing.Point(2, 23)
        Me.rgKolicinaNarudzbe.Name = "rgKolicinaNarudzbe"
        Me.rgKolicinaNarudzbe.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgKolicinaNarudzbe.Properties.Appearance.Options.UseBackColor = True
        Me.rgKolicinaNarudzbe.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Tačna količina"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Količina - Glavno Sklad."), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Količina  - Glavno Sklad. + Pomoćno Sklad.")})
        Me.rgKolicinaNarudzbe.Size = New System.Drawing.Size(730, 34)
        Me.rgKolicinaNarudzbe.TabIndex = 0
        '
        'GCKolicina
        '
        Me.GCKolicina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCKolicina.Controls.Add(Me.rgKolicinaNarudzbe)
        Me.GCKolicina.Location = New System.Drawing.Point(409, 12)
        Me.GCKolicina.Name = "GCKolicina"
        Me.GCKolicina.Size = New System.Drawing.Size(734, 59)
        Me.GCKolicina.TabIndex = 67
        Me.GCKolicina.TabStop = True
        Me.GCKolicina.Text = "GCKolicina"
        '
        'NarudzbeDobavWizardRadN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1152, 568)
        Me.Controls.Add(Me.GCKolicina)
        Me.Controls.Add(Me.LookUpSkladista)
        Me.Controls.Add(Me.GCSta)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCZagRN)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(950, 540)
        Me.Name = "NarudzbeDobavWizardRadN"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "NarudzbeDobavWizardRadN"
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZagRN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVZagRN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpSkladista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgKolicinaNarudzbe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCKolicina, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCKolicina.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GCZagRN As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVZagRN As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDOCFLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProizvodi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PodVD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_KNJIZENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOBRJEDNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_OTAC_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DDC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_SKLADISTE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSkladisteNaziv2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_POS_SMJENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNERNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_TKM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOKPRATECI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOKPRATECI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOznaka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_REAL_UGOVORID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_STATVRIJEDNOST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ISPORUKA_NACIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_FAKIZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_FAKPOPUST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_GRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_NC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZNV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_TARIFA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POREZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_OTACID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_ZAMJENSKI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_CARINSKATARIFA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POS_UDIOZAVODA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_UNESENIBARKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZVPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Rep_ImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemProgress As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents colSTANJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LookUpSkladista As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colSTANJE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZANARUCIT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rgKolicinaNarudzbe As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GCKolicina As DevExpress.XtraEditors.GroupControl
End Class
