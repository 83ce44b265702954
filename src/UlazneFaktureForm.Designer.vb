Partial Class UlazneFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UlazneFaktureForm))
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_view = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_New = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_newTemp = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.REP_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.colRMZ_DOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJEDNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_FAKIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PDVDA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PDVNE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOZNAKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSifra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtOznaka = New DevExpress.XtraEditors.TextEdit()
        Me.lblOznaka = New DevExpress.XtraEditors.LabelControl()
        Me.lblBrojKalk = New DevExpress.XtraEditors.LabelControl()
        Me.lblKontoPartnera = New DevExpress.XtraEditors.LabelControl()
        Me.deDPO = New DevExpress.XtraEditors.DateEdit()
        Me.lblDPO = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.GCStavke = New DevExpress.XtraEditors.GroupControl()
        Me.btnGetStavkePartner = New DevExpress.XtraEditors.SimpleButton()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSniniSta = New DevExpress.XtraEditors.SimpleButton()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.lblIznos = New DevExpress.XtraEditors.LabelControl()
        Me.ceIznosTroska = New DevExpress.XtraEditors.CalcEdit()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lblPDVNe = New DevExpress.XtraEditors.LabelControl()
        Me.cePDVNe = New DevExpress.XtraEditors.CalcEdit()
        Me.lblIznosSaPDV = New DevExpress.XtraEditors.LabelControl()
        Me.lblPDVDa = New DevExpress.XtraEditors.LabelControl()
        Me.cePDVDa = New DevExpress.XtraEditors.CalcEdit()
        Me.ceIznosSaPDV = New DevExpress.XtraEditors.CalcEdit()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.lbnDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDobavljac = New DevExpress.XtraEditors.TextEdit()
        Me.lblDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojRacuna = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojRacuna = New DevExpress.XtraEditors.LabelControl()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REP_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCStavke.SuspendLayout()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosTroska.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePDVNe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePDVDa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosSaPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDobavljac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojRacuna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTip
        '
        Me.lblTip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTip.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.lblTip.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTip.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTip.Appearance.Options.UseBackColor = True
        Me.lblTip.Appearance.Options.UseFont = True
        Me.lblTip.Appearance.Options.UseForeColor = True
        Me.lblTip.Appearance.Options.UseTextOptions = True
        Me.lblTip.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTip.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTip.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTip.Location = New System.Drawing.Point(0, 0)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTip.Size = New System.Drawing.Size(795, 76)
        Me.lblTip.TabIndex = 10
        Me.lblTip.Text = "jjjjjj"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(711, 6)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 11
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.ContextMenuStrip = Me.cm
        Me.GControl.Location = New System.Drawing.Point(12, 82)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.REP_ImageCombo})
        Me.GControl.Size = New System.Drawing.Size(650, 487)
        Me.GControl.TabIndex = 12
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripMenuItem1, Me.cm_New, Me.cm_newTemp, Me.cm_Brisi})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(148, 98)
        '
        'cm_view
        '
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(147, 22)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(144, 6)
        '
        'cm_New
        '
        Me.cm_New.Name = "cm_New"
        Me.cm_New.Size = New System.Drawing.Size(147, 22)
        Me.cm_New.Text = "cm_New"
        '
        'cm_newTemp
        '
        Me.cm_newTemp.Name = "cm_newTemp"
        Me.cm_newTemp.Size = New System.Drawing.Size(147, 22)
        Me.cm_newTemp.Text = "cm_newTemp"
        '
        'cm_Brisi
        '
        Me.cm_Brisi.Name = "cm_Brisi"
        Me.cm_Brisi.Size = New System.Drawing.Size(147, 22)
        Me.cm_Brisi.Text = "cm_Brisi"
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colDOCFLAG, Me.colRMZ_DOKPRATECI, Me.colRMZ_DATDOK, Me.colRMZ_DOK, Me.colRMZ_PARTNER, Me.colPARTNERNAZIV, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_FAKIZNOS, Me.colRMZ_PDVDA, Me.colRMZ_PDVNE, Me.colRMZ_DDC, Me.colOZNAKA, Me.colSifra, Me.colRMZ_DPO})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_ID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.FixedWidth = True
        Me.colRMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_ID.Width = 81
        '
        'colDOCFLAG
        '
        Me.colDOCFLAG.ColumnEdit = Me.REP_ImageCombo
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
        Me.colDOCFLAG.VisibleIndex = 0
        Me.colDOCFLAG.Width = 25
        '
        'REP_ImageCombo
        '
        Me.REP_ImageCombo.AutoHeight = False
        Me.REP_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.REP_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.REP_ImageCombo.Name = "REP_ImageCombo"
        Me.REP_ImageCombo.SmallImages = Me.imlDoc
        '
        'imlDoc
        '
        Me.imlDoc.ImageStream = CType(resources.GetObject("imlDoc.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlDoc.TransparentColor = System.Drawing.Color.Transparent
        Me.imlDoc.Images.SetKeyName(0, "transparentna.png")
        Me.imlDoc.Images.SetKeyName(1, "icon_attachment.gif")
        Me.imlDoc.Images.SetKeyName(2, "doc_excel_16.png")
        Me.imlDoc.Images.SetKeyName(3, "doc_image.png")
        Me.imlDoc.Images.SetKeyName(4, "doc_pdf_16.png")
        Me.imlDoc.Images.SetKeyName(5, "doc_txt_16.png")
        Me.imlDoc.Images.SetKeyName(6, "doc_word_16.png")
        Me.imlDoc.Images.SetKeyName(7, "doc_zip.png")
        '
        'colRMZ_DOKPRATECI
        '
        Me.colRMZ_DOKPRATECI.FieldName = "RMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.Name = "colRMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOKPRATECI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOKPRATECI.Visible = True
        Me.colRMZ_DOKPRATECI.VisibleIndex = 1
        Me.colRMZ_DOKPRATECI.Width = 99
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
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 2
        Me.colRMZ_DATDOK.Width = 87
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_DOK.Width = 100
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
        Me.colPARTNERNAZIV.OptionsColumn.ShowInCustomizationForm = False
        Me.colPARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNERNAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colPARTNERNAZIV.Visible = True
        Me.colPARTNERNAZIV.VisibleIndex = 3
        Me.colPARTNERNAZIV.Width = 110
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 4
        Me.colRMZ_OBRJED.Width = 74
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOBRJEDNAZIV.Width = 82
        '
        'colRMZ_FAKIZNOS
        '
        Me.colRMZ_FAKIZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_FAKIZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_FAKIZNOS.DisplayFormat.FormatString = "n2"
        Me.colRMZ_FAKIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_FAKIZNOS.FieldName = "RMZ_FAKIZNOS"
        Me.colRMZ_FAKIZNOS.Name = "colRMZ_FAKIZNOS"
        Me.colRMZ_FAKIZNOS.OptionsColumn.AllowEdit = False
        Me.colRMZ_FAKIZNOS.OptionsColumn.AllowFocus = False
        Me.colRMZ_FAKIZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_FAKIZNOS.Visible = True
        Me.colRMZ_FAKIZNOS.VisibleIndex = 5
        Me.colRMZ_FAKIZNOS.Width = 74
        '
        'colRMZ_PDVDA
        '
        Me.colRMZ_PDVDA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_PDVDA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_PDVDA.DisplayFormat.FormatString = "n2"
        Me.colRMZ_PDVDA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_PDVDA.FieldName = "RMZ_PDVDA"
        Me.colRMZ_PDVDA.Name = "colRMZ_PDVDA"
        Me.colRMZ_PDVDA.OptionsColumn.AllowEdit = False
        Me.colRMZ_PDVDA.OptionsColumn.AllowFocus = False
        Me.colRMZ_PDVDA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PDVDA.Visible = True
        Me.colRMZ_PDVDA.VisibleIndex = 6
        Me.colRMZ_PDVDA.Width = 74
        '
        'colRMZ_PDVNE
        '
        Me.colRMZ_PDVNE.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_PDVNE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_PDVNE.DisplayFormat.FormatString = "n2"
        Me.colRMZ_PDVNE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_PDVNE.FieldName = "RMZ_PDVNE"
        Me.colRMZ_PDVNE.Name = "colRMZ_PDVNE"
        Me.colRMZ_PDVNE.OptionsColumn.AllowEdit = False
        Me.colRMZ_PDVNE.OptionsColumn.AllowFocus = False
        Me.colRMZ_PDVNE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PDVNE.Visible = True
        Me.colRMZ_PDVNE.VisibleIndex = 7
        Me.colRMZ_PDVNE.Width = 103
        '
        'colRMZ_DDC
        '
        Me.colRMZ_DDC.FieldName = "RMZ_DDC"
        Me.colRMZ_DDC.Name = "colRMZ_DDC"
        Me.colRMZ_DDC.OptionsColumn.AllowEdit = False
        Me.colRMZ_DDC.OptionsColumn.AllowFocus = False
        Me.colRMZ_DDC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colOZNAKA
        '
        Me.colOZNAKA.Caption = "oznaka"
        Me.colOZNAKA.FieldName = "RMZ_POS_SIFRAOSIGURANJA"
        Me.colOZNAKA.Name = "colOZNAKA"
        Me.colOZNAKA.OptionsColumn.AllowEdit = False
        Me.colOZNAKA.OptionsColumn.AllowFocus = False
        Me.colOZNAKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOZNAKA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colOZNAKA.Visible = True
        Me.colOZNAKA.VisibleIndex = 8
        '
        'colSifra
        '
        Me.colSifra.Caption = "sifra"
        Me.colSifra.FieldName = "Sifra"
        Me.colSifra.Name = "colSifra"
        Me.colSifra.OptionsColumn.AllowEdit = False
        Me.colSifra.OptionsColumn.AllowFocus = False
        Me.colSifra.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSifra.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colRMZ_DPO
        '
        Me.colRMZ_DPO.Caption = "dpo"
        Me.colRMZ_DPO.DisplayFormat.FormatString = "d"
        Me.colRMZ_DPO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DPO.FieldName = "RMZ_DPO"
        Me.colRMZ_DPO.Name = "colRMZ_DPO"
        Me.colRMZ_DPO.OptionsColumn.AllowEdit = False
        Me.colRMZ_DPO.OptionsColumn.AllowFocus = False
        Me.colRMZ_DPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(679, 537)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 17
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(679, 497)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(96, 32)
        Me.btnKnjizi.TabIndex = 16
        Me.btnKnjizi.Text = "knjizi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(679, 459)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 15
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(679, 421)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 14
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(679, 383)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 13
        Me.btnNovi.Text = "Novi"
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(75, 0)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(793, 584)
        Me.xTC.TabIndex = 18
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.txtOznaka)
        Me.xTP1.Controls.Add(Me.lblOznaka)
        Me.xTP1.Controls.Add(Me.lblBrojKalk)
        Me.xTP1.Controls.Add(Me.lblKontoPartnera)
        Me.xTP1.Controls.Add(Me.deDPO)
        Me.xTP1.Controls.Add(Me.lblDPO)
        Me.xTP1.Controls.Add(Me.deDatum)
        Me.xTP1.Controls.Add(Me.GCStavke)
        Me.xTP1.Controls.Add(Me.lblPDVNe)
        Me.xTP1.Controls.Add(Me.cePDVNe)
        Me.xTP1.Controls.Add(Me.lblIznosSaPDV)
        Me.xTP1.Controls.Add(Me.lblPDVDa)
        Me.xTP1.Controls.Add(Me.cePDVDa)
        Me.xTP1.Controls.Add(Me.ceIznosSaPDV)
        Me.xTP1.Controls.Add(Me.lbnObrJed)
        Me.xTP1.Controls.Add(Me.txtObrJed)
        Me.xTP1.Controls.Add(Me.lblObrJed)
        Me.xTP1.Controls.Add(Me.lbnDobavljac)
        Me.xTP1.Controls.Add(Me.btnOtkazi)
        Me.xTP1.Controls.Add(Me.btnSnimi)
        Me.xTP1.Controls.Add(Me.txtDobavljac)
        Me.xTP1.Controls.Add(Me.lblDobavljac)
        Me.xTP1.Controls.Add(Me.lblDatum)
        Me.xTP1.Controls.Add(Me.txtBrojRacuna)
        Me.xTP1.Controls.Add(Me.lblBrojRacuna)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(791, 559)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'txtOznaka
        '
        Me.txtOznaka.EditValue = ""
        Me.txtOznaka.EnterMoveNextControl = True
        Me.txtOznaka.Location = New System.Drawing.Point(618, 75)
        Me.txtOznaka.Name = "txtOznaka"
        Me.txtOznaka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOznaka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOznaka.Properties.MaxLength = 30
        Me.txtOznaka.Size = New System.Drawing.Size(126, 20)
        Me.txtOznaka.TabIndex = 9
        '
        'lblOznaka
        '
        Me.lblOznaka.Location = New System.Drawing.Point(525, 78)
        Me.lblOznaka.Name = "lblOznaka"
        Me.lblOznaka.Size = New System.Drawing.Size(46, 13)
        Me.lblOznaka.TabIndex = 22
        Me.lblOznaka.Text = "lblOznaka"
        '
        'lblBrojKalk
        '
        Me.lblBrojKalk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrojKalk.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblBrojKalk.Appearance.Options.UseBackColor = True
        Me.lblBrojKalk.Location = New System.Drawing.Point(726, 13)
        Me.lblBrojKalk.Name = "lblBrojKalk"
        Me.lblBrojKalk.Size = New System.Drawing.Size(48, 13)
        Me.lblBrojKalk.TabIndex = 21
        Me.lblBrojKalk.Text = "lblBrojKalk"
        '
        'lblKontoPartnera
        '
        Me.lblKontoPartnera.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblKontoPartnera.Appearance.Options.UseBackColor = True
        Me.lblKontoPartnera.Location = New System.Drawing.Point(380, 26)
        Me.lblKontoPartnera.Name = "lblKontoPartnera"
        Me.lblKontoPartnera.Size = New System.Drawing.Size(80, 13)
        Me.lblKontoPartnera.TabIndex = 20
        Me.lblKontoPartnera.Text = "lblKontoPartnera"
        Me.lblKontoPartnera.Visible = False
        '
        'deDPO
        '
        Me.deDPO.EditValue = Nothing
        Me.deDPO.EnterMoveNextControl = True
        Me.deDPO.Location = New System.Drawing.Point(361, 75)
        Me.deDPO.Name = "deDPO"
        Me.deDPO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDPO.Properties.Appearance.Options.UseFont = True
        Me.deDPO.Properties.Appearance.Options.UseTextOptions = True
        Me.deDPO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDPO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDPO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDPO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDPO.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDPO.Properties.Mask.EditMask = ""
        Me.deDPO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDPO.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDPO.Properties.NullDate = New Date(1939, 7, 7, 16, 49, 54, 0)
        Me.deDPO.Size = New System.Drawing.Size(126, 20)
        Me.deDPO.TabIndex = 8
        Me.deDPO.Tag = "lblDatumDok"
        '
        'lblDPO
        '
        Me.lblDPO.Location = New System.Drawing.Point(285, 78)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Size = New System.Drawing.Size(31, 13)
        Me.lblDPO.TabIndex = 7
        Me.lblDPO.Text = "lblDPO"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(112, 75)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDatum.Properties.Appearance.Options.UseFont = True
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 49, 43, 0)
        Me.deDatum.Size = New System.Drawing.Size(126, 20)
        Me.deDatum.TabIndex = 6
        Me.deDatum.Tag = "lblDatumDok"
        '
        'GCStavke
        '
        Me.GCStavke.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCStavke.Controls.Add(Me.btnGetStavkePartner)
        Me.GCStavke.Controls.Add(Me.GCSta)
        Me.GCStavke.Controls.Add(Me.btnSniniSta)
        Me.GCStavke.Controls.Add(Me.lblKolicina)
        Me.GCStavke.Controls.Add(Me.ceKolicina)
        Me.GCStavke.Controls.Add(Me.lblIznos)
        Me.GCStavke.Controls.Add(Me.ceIznosTroska)
        Me.GCStavke.Controls.Add(Me.lbnSifra)
        Me.GCStavke.Controls.Add(Me.txtSifra)
        Me.GCStavke.Controls.Add(Me.lblSifra)
        Me.GCStavke.Location = New System.Drawing.Point(19, 210)
        Me.GCStavke.Name = "GCStavke"
        Me.GCStavke.Size = New System.Drawing.Size(750, 298)
        Me.GCStavke.TabIndex = 16
        Me.GCStavke.TabStop = True
        Me.GCStavke.Text = "GCStavke"
        '
        'btnGetStavkePartner
        '
        Me.btnGetStavkePartner.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGetStavkePartner.Location = New System.Drawing.Point(667, 0)
        Me.btnGetStavkePartner.Name = "btnGetStavkePartner"
        Me.btnGetStavkePartner.Size = New System.Drawing.Size(83, 20)
        Me.btnGetStavkePartner.TabIndex = 23
        Me.btnGetStavkePartner.Text = "<<"
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(10, 76)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(735, 217)
        Me.GCSta.TabIndex = 8
        Me.GCSta.TabStop = False
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_SIFRA, Me.colART_NAZIV, Me.colRMS_ULAZ, Me.colRMS_ULAZVPV, Me.colRMS_ID})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.Caption = "SIFRA"
        Me.colRMS_SIFRA.FieldName = "SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 76
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "NAZIV"
        Me.colART_NAZIV.FieldName = "NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 76
        '
        'colRMS_ULAZ
        '
        Me.colRMS_ULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZ.Caption = "KOLICINA"
        Me.colRMS_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZ.FieldName = "KOL"
        Me.colRMS_ULAZ.Name = "colRMS_ULAZ"
        Me.colRMS_ULAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_ULAZ.Visible = True
        Me.colRMS_ULAZ.VisibleIndex = 2
        '
        'colRMS_ULAZVPV
        '
        Me.colRMS_ULAZVPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZVPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZVPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZVPV.FieldName = "IZNOS"
        Me.colRMS_ULAZVPV.Name = "colRMS_ULAZVPV"
        Me.colRMS_ULAZVPV.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZVPV.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZVPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_ULAZVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IZNOS", "{0:n2}")})
        Me.colRMS_ULAZVPV.Visible = True
        Me.colRMS_ULAZVPV.VisibleIndex = 3
        Me.colRMS_ULAZVPV.Width = 125
        '
        'colRMS_ID
        '
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'btnSniniSta
        '
        Me.btnSniniSta.Location = New System.Drawing.Point(504, 50)
        Me.btnSniniSta.Name = "btnSniniSta"
        Me.btnSniniSta.Size = New System.Drawing.Size(83, 20)
        Me.btnSniniSta.TabIndex = 7
        Me.btnSniniSta.Text = ">"
        '
        'lblKolicina
        '
        Me.lblKolicina.Location = New System.Drawing.Point(266, 53)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(45, 13)
        Me.lblKolicina.TabIndex = 5
        Me.lblKolicina.Text = "lblKolicina"
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(342, 50)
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
        Me.ceKolicina.Size = New System.Drawing.Size(126, 20)
        Me.ceKolicina.TabIndex = 6
        '
        'lblIznos
        '
        Me.lblIznos.Location = New System.Drawing.Point(10, 53)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Size = New System.Drawing.Size(36, 13)
        Me.lblIznos.TabIndex = 3
        Me.lblIznos.Text = "lblIznos"
        '
        'ceIznosTroska
        '
        Me.ceIznosTroska.EnterMoveNextControl = True
        Me.ceIznosTroska.Location = New System.Drawing.Point(93, 50)
        Me.ceIznosTroska.Name = "ceIznosTroska"
        Me.ceIznosTroska.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceIznosTroska.Properties.Appearance.Options.UseFont = True
        Me.ceIznosTroska.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosTroska.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosTroska.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosTroska.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosTroska.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosTroska.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosTroska.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosTroska.Properties.Mask.EditMask = "n2"
        Me.ceIznosTroska.Size = New System.Drawing.Size(126, 20)
        Me.ceIznosTroska.TabIndex = 4
        '
        'lbnSifra
        '
        Me.lbnSifra.Location = New System.Drawing.Point(225, 27)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(36, 13)
        Me.lbnSifra.TabIndex = 2
        Me.lbnSifra.Text = "lbnSifra"
        '
        'txtSifra
        '
        Me.txtSifra.EditValue = ""
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(93, 24)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.MaxLength = 13
        Me.txtSifra.Size = New System.Drawing.Size(126, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(10, 27)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 0
        Me.lblSifra.Text = "lblSifra"
        '
        'lblPDVNe
        '
        Me.lblPDVNe.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblPDVNe.Appearance.Options.UseFont = True
        Me.lblPDVNe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPDVNe.Location = New System.Drawing.Point(19, 182)
        Me.lblPDVNe.Name = "lblPDVNe"
        Me.lblPDVNe.Size = New System.Drawing.Size(42, 13)
        Me.lblPDVNe.TabIndex = 16
        Me.lblPDVNe.Text = "lblPDVNe"
        '
        'cePDVNe
        '
        Me.cePDVNe.EnterMoveNextControl = True
        Me.cePDVNe.Location = New System.Drawing.Point(112, 179)
        Me.cePDVNe.Name = "cePDVNe"
        Me.cePDVNe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cePDVNe.Properties.Appearance.Options.UseFont = True
        Me.cePDVNe.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePDVNe.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePDVNe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePDVNe.Properties.DisplayFormat.FormatString = "n2"
        Me.cePDVNe.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVNe.Properties.EditFormat.FormatString = "n2"
        Me.cePDVNe.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVNe.Properties.Mask.EditMask = "n2"
        Me.cePDVNe.Size = New System.Drawing.Size(126, 20)
        Me.cePDVNe.TabIndex = 17
        '
        'lblIznosSaPDV
        '
        Me.lblIznosSaPDV.Location = New System.Drawing.Point(19, 130)
        Me.lblIznosSaPDV.Name = "lblIznosSaPDV"
        Me.lblIznosSaPDV.Size = New System.Drawing.Size(67, 13)
        Me.lblIznosSaPDV.TabIndex = 12
        Me.lblIznosSaPDV.Text = "lblIznosSaPDV"
        '
        'lblPDVDa
        '
        Me.lblPDVDa.Location = New System.Drawing.Point(19, 156)
        Me.lblPDVDa.Name = "lblPDVDa"
        Me.lblPDVDa.Size = New System.Drawing.Size(42, 13)
        Me.lblPDVDa.TabIndex = 14
        Me.lblPDVDa.Text = "lblPDVDa"
        '
        'cePDVDa
        '
        Me.cePDVDa.EnterMoveNextControl = True
        Me.cePDVDa.Location = New System.Drawing.Point(112, 153)
        Me.cePDVDa.Name = "cePDVDa"
        Me.cePDVDa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cePDVDa.Properties.Appearance.Options.UseFont = True
        Me.cePDVDa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePDVDa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePDVDa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePDVDa.Properties.DisplayFormat.FormatString = "n2"
        Me.cePDVDa.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVDa.Properties.EditFormat.FormatString = "n2"
        Me.cePDVDa.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVDa.Properties.Mask.EditMask = "n2"
        Me.cePDVDa.Size = New System.Drawing.Size(126, 20)
        Me.cePDVDa.TabIndex = 15
        '
        'ceIznosSaPDV
        '
        Me.ceIznosSaPDV.EnterMoveNextControl = True
        Me.ceIznosSaPDV.Location = New System.Drawing.Point(112, 127)
        Me.ceIznosSaPDV.Name = "ceIznosSaPDV"
        Me.ceIznosSaPDV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceIznosSaPDV.Properties.Appearance.Options.UseFont = True
        Me.ceIznosSaPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosSaPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosSaPDV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosSaPDV.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosSaPDV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosSaPDV.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosSaPDV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosSaPDV.Properties.Mask.EditMask = "n2"
        Me.ceIznosSaPDV.Size = New System.Drawing.Size(126, 20)
        Me.ceIznosSaPDV.TabIndex = 13
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(244, 104)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 11
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EditValue = ""
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(112, 101)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(126, 20)
        Me.txtObrJed.TabIndex = 10
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(19, 104)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 9
        Me.lblObrJed.Text = "lblObrJed"
        '
        'lbnDobavljac
        '
        Me.lbnDobavljac.Location = New System.Drawing.Point(244, 52)
        Me.lbnDobavljac.Name = "lbnDobavljac"
        Me.lbnDobavljac.Size = New System.Drawing.Size(61, 13)
        Me.lbnDobavljac.TabIndex = 4
        Me.lbnDobavljac.Text = "lbnDobavljac"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Appearance.Options.UseTextOptions = True
        Me.btnOtkazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(19, 514)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 19
        Me.btnOtkazi.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(673, 514)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 18
        Me.btnSnimi.Text = "sniMi"
        '
        'txtDobavljac
        '
        Me.txtDobavljac.EditValue = ""
        Me.txtDobavljac.EnterMoveNextControl = True
        Me.txtDobavljac.Location = New System.Drawing.Point(112, 49)
        Me.txtDobavljac.Name = "txtDobavljac"
        Me.txtDobavljac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDobavljac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDobavljac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDobavljac.Properties.MaxLength = 13
        Me.txtDobavljac.Size = New System.Drawing.Size(126, 20)
        Me.txtDobavljac.TabIndex = 3
        '
        'lblDobavljac
        '
        Me.lblDobavljac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDobavljac.Appearance.Options.UseFont = True
        Me.lblDobavljac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDobavljac.Location = New System.Drawing.Point(19, 52)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Size = New System.Drawing.Size(57, 13)
        Me.lblDobavljac.TabIndex = 2
        Me.lblDobavljac.Text = "lblDobavljac"
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(19, 78)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 5
        Me.lblDatum.Text = "lblDatum"
        '
        'txtBrojRacuna
        '
        Me.txtBrojRacuna.EditValue = ""
        Me.txtBrojRacuna.EnterMoveNextControl = True
        Me.txtBrojRacuna.Location = New System.Drawing.Point(112, 23)
        Me.txtBrojRacuna.Name = "txtBrojRacuna"
        Me.txtBrojRacuna.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojRacuna.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojRacuna.Properties.MaxLength = 30
        Me.txtBrojRacuna.Size = New System.Drawing.Size(126, 20)
        Me.txtBrojRacuna.TabIndex = 1
        '
        'lblBrojRacuna
        '
        Me.lblBrojRacuna.Location = New System.Drawing.Point(19, 26)
        Me.lblBrojRacuna.Name = "lblBrojRacuna"
        Me.lblBrojRacuna.Size = New System.Drawing.Size(65, 13)
        Me.lblBrojRacuna.TabIndex = 0
        Me.lblBrojRacuna.Text = "lblBrojRacuna"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(752, 82)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 5
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 19
        '
        'cboGodina
        '
        Me.cboGodina.Location = New System.Drawing.Point(12, 50)
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 11
        Me.cboGodina.Properties.NullText = ""
        Me.cboGodina.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboGodina.Properties.PopupSizeable = False
        Me.cboGodina.Properties.PopupWidth = 145
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(175, 20)
        Me.cboGodina.TabIndex = 20
        '
        'UlazneFaktureForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(787, 581)
        Me.Controls.Add(Me.cboGodina)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKnjizi)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTip)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("UlazneFaktureForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UlazneFaktureForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UlazneFaktureForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REP_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCStavke.ResumeLayout(False)
        Me.GCStavke.PerformLayout()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosTroska.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePDVNe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePDVDa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosSaPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDobavljac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojRacuna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
