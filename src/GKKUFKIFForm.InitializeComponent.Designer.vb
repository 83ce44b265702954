Imports LineWin
Partial Class GKKUFKIFForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKKUFKIFForm))
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_view = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_new_temp = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_New_Multi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_sumnjivi = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_usporediGK = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_virmani = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_email = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_EmailSaListom = New System.Windows.Forms.ToolStripMenuItem()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.REP_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.colRBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKNJIGA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKnjigaNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPDV1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPDV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPDV3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGRADID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBoja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNalog = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colD_PDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDPDVNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_GALRANIA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOSN2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_GALRANIA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_OPOMENA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPIB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.picKIF = New DevExpress.XtraEditors.PictureEdit()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.GCStavka = New DevExpress.XtraEditors.GroupControl()
        Me.gcJCI = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOPOMENA2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtGalrania2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtOSN2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblGalrania = New DevExpress.XtraEditors.LabelControl()
        Me.txtGalrania = New DevExpress.XtraEditors.TextEdit()
        Me.ComboDPDV = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDPDV = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpGrad = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblMjestoIzdavanja = New DevExpress.XtraEditors.LabelControl()
        Me.lblPDV3 = New DevExpress.XtraEditors.LabelControl()
        Me.cePDV3 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPDV2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPDV1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblKnjiga = New DevExpress.XtraEditors.LabelControl()
        Me.cePDV2 = New DevExpress.XtraEditors.CalcEdit()
        Me.cePDV1 = New DevExpress.XtraEditors.CalcEdit()
        Me.cboKnjiga = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblOpis = New DevExpress.XtraEditors.LabelControl()
        Me.lblIznos = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpis = New DevExpress.XtraEditors.TextEdit()
        Me.txtIznos = New DevExpress.XtraEditors.TextEdit()
        Me.txtDatum = New DevExpress.XtraEditors.TextEdit()
        Me.txtDOK = New DevExpress.XtraEditors.TextEdit()
        Me.lblDok = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.GCPrint = New DevExpress.XtraEditors.GroupControl()
        Me.ceUPDV = New DevExpress.XtraEditors.CheckEdit()
        Me.ceBezRekap = New DevExpress.XtraEditors.CheckEdit()
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ceProsireni = New DevExpress.XtraEditors.CheckEdit()
        Me.ceIzvan = New DevExpress.XtraEditors.CheckEdit()
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblKnjigaPrint = New DevExpress.XtraEditors.LabelControl()
        Me.cboKnjigaPrint = New DevExpress.XtraEditors.LookUpEdit()
        Me.deDoDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrintOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.picKUF = New DevExpress.XtraEditors.PictureEdit()
        Me.cboGodine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.cboMjesec = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboVrsta = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REP_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKIF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCStavka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCStavka.SuspendLayout()
        CType(Me.gcJCI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcJCI.SuspendLayout()
        CType(Me.txtOPOMENA2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGalrania2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOSN2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGalrania.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboDPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePDV3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePDV2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePDV1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKnjiga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPrint.SuspendLayout()
        CType(Me.ceUPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBezRekap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceProsireni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIzvan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKnjigaPrint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKUF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGodine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.ContextMenuStrip = Me.cm
        Me.GCC.Location = New System.Drawing.Point(12, 38)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.REP_ImageCombo})
        Me.GCC.Size = New System.Drawing.Size(666, 517)
        Me.GCC.TabIndex = 1
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripSeparator1, Me.cm_new, Me.cm_new_temp, Me.cm_New_Multi, Me.ToolStripSeparator2, Me.cm_brisi, Me.ToolStripMenuItem1, Me.cm_sumnjivi, Me.cm_usporediGK, Me.ToolStripMenuItem2, Me.cm_virmani, Me.ToolStripMenuItem3, Me.cm_email, Me.cm_EmailSaListom})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(174, 254)
        '
        'cm_view
        '
        Me.cm_view.Checked = True
        Me.cm_view.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(173, 22)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(170, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(173, 22)
        Me.cm_new.Text = "cm_new"
        '
        'cm_new_temp
        '
        Me.cm_new_temp.Image = CType(resources.GetObject("cm_new_temp.Image"), System.Drawing.Image)
        Me.cm_new_temp.Name = "cm_new_temp"
        Me.cm_new_temp.Size = New System.Drawing.Size(173, 22)
        Me.cm_new_temp.Text = "cm_new_temp"
        '
        'cm_New_Multi
        '
        Me.cm_New_Multi.Image = CType(resources.GetObject("cm_New_Multi.Image"), System.Drawing.Image)
        Me.cm_New_Multi.Name = "cm_New_Multi"
        Me.cm_New_Multi.Size = New System.Drawing.Size(173, 22)
        Me.cm_New_Multi.Text = "cm_New_Multi"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(170, 6)
        '
        'cm_brisi
        '
        Me.cm_brisi.Image = CType(resources.GetObject("cm_brisi.Image"), System.Drawing.Image)
        Me.cm_brisi.Name = "cm_brisi"
        Me.cm_brisi.Size = New System.Drawing.Size(173, 22)
        Me.cm_brisi.Text = "cm_brisi"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(170, 6)
        '
        'cm_sumnjivi
        '
        Me.cm_sumnjivi.Name = "cm_sumnjivi"
        Me.cm_sumnjivi.Size = New System.Drawing.Size(173, 22)
        Me.cm_sumnjivi.Text = "cm_sumnjivi"
        '
        'cm_usporediGK
        '
        Me.cm_usporediGK.Name = "cm_usporediGK"
        Me.cm_usporediGK.Size = New System.Drawing.Size(173, 22)
        Me.cm_usporediGK.Text = "cm_usporediGK"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(170, 6)
        '
        'cm_virmani
        '
        Me.cm_virmani.Image = CType(resources.GetObject("cm_virmani.Image"), System.Drawing.Image)
        Me.cm_virmani.Name = "cm_virmani"
        Me.cm_virmani.Size = New System.Drawing.Size(173, 22)
        Me.cm_virmani.Text = "cm_virmani"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(170, 6)
        '
        'cm_email
        '
        Me.cm_email.Image = CType(resources.GetObject("cm_email.Image"), System.Drawing.Image)
        Me.cm_email.Name = "cm_email"
        Me.cm_email.Size = New System.Drawing.Size(173, 22)
        Me.cm_email.Text = "cm_email"
        '
        'cm_EmailSaListom
        '
        Me.cm_EmailSaListom.Image = CType(resources.GetObject("cm_EmailSaListom.Image"), System.Drawing.Image)
        Me.cm_EmailSaListom.Name = "cm_EmailSaListom"
        Me.cm_EmailSaListom.Size = New System.Drawing.Size(173, 22)
        Me.cm_EmailSaListom.Text = "cm_EmailSaListom"
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colDOCFLAG, Me.colRBR, Me.colDOK, Me.colDATDOK, Me.colPARTNER, Me.colIZNOS, Me.colKNJIGA, Me.colKnjigaNaziv, Me.colPDV1, Me.colPDV2, Me.colPDV3, Me.colOPIS, Me.colDATNALOG, Me.colGKM_DDC, Me.colGRADID, Me.colBoja, Me.colGKM_OBRJED, Me.colNalog, Me.colD_PDV, Me.colDPDVNaziv, Me.colGKM_GALRANIA, Me.colP_SIFRA, Me.colOSN2, Me.colTip, Me.colGKM_GALRANIA2, Me.colGKM_OPOMENA2, Me.colPIB})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.FixedWidth = True
        Me.colID.OptionsColumn.ShowInCustomizationForm = False
        Me.colID.Width = 81
        '
        'colDOCFLAG
        '
        Me.colDOCFLAG.Caption = "doc flag"
        Me.colDOCFLAG.ColumnEdit = Me.REP_ImageCombo
        Me.colDOCFLAG.FieldName = "DOCFLAG"
        Me.colDOCFLAG.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colDOCFLAG.Name = "colDOCFLAG"
        Me.colDOCFLAG.OptionsColumn.AllowEdit = False
        Me.colDOCFLAG.OptionsColumn.AllowFocus = False
        Me.colDOCFLAG.OptionsColumn.AllowMove = False
        Me.colDOCFLAG.OptionsColumn.AllowSize = False
        Me.colDOCFLAG.OptionsColumn.FixedWidth = True
        Me.colDOCFLAG.OptionsColumn.ShowCaption = False
        Me.colDOCFLAG.OptionsFilter.AllowFilter = False
        Me.colDOCFLAG.Visible = True
        Me.colDOCFLAG.VisibleIndex = 0
        Me.colDOCFLAG.Width = 20
        '
        'REP_ImageCombo
        '
        Me.REP_ImageCombo.AutoHeight = False
        Me.REP_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.REP_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("txt", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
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
        'colRBR
        '
        Me.colRBR.FieldName = "RBR"
        Me.colRBR.Name = "colRBR"
        Me.colRBR.OptionsColumn.AllowEdit = False
        Me.colRBR.OptionsColumn.AllowFocus = False
        Me.colRBR.OptionsColumn.FixedWidth = True
        Me.colRBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRBR.Visible = True
        Me.colRBR.VisibleIndex = 1
        Me.colRBR.Width = 45
        '
        'colDOK
        '
        Me.colDOK.FieldName = "DOK"
        Me.colDOK.Name = "colDOK"
        Me.colDOK.OptionsColumn.AllowEdit = False
        Me.colDOK.OptionsColumn.AllowFocus = False
        Me.colDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDOK.Visible = True
        Me.colDOK.VisibleIndex = 2
        Me.colDOK.Width = 48
        '
        'colDATDOK
        '
        Me.colDATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colDATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colDATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATDOK.DisplayFormat.FormatString = "d"
        Me.colDATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATDOK.FieldName = "DATDOK"
        Me.colDATDOK.Name = "colDATDOK"
        Me.colDATDOK.OptionsColumn.AllowEdit = False
        Me.colDATDOK.OptionsColumn.AllowFocus = False
        Me.colDATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        Me.colDATDOK.Visible = True
        Me.colDATDOK.VisibleIndex = 3
        Me.colDATDOK.Width = 78
        '
        'colPARTNER
        '
        Me.colPARTNER.FieldName = "PARTNER"
        Me.colPARTNER.Name = "colPARTNER"
        Me.colPARTNER.OptionsColumn.AllowEdit = False
        Me.colPARTNER.OptionsColumn.AllowFocus = False
        Me.colPARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNER.Visible = True
        Me.colPARTNER.VisibleIndex = 4
        Me.colPARTNER.Width = 92
        '
        'colIZNOS
        '
        Me.colIZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.colIZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZNOS.DisplayFormat.FormatString = "n2"
        Me.colIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZNOS.FieldName = "IZNOS"
        Me.colIZNOS.Name = "colIZNOS"
        Me.colIZNOS.OptionsColumn.AllowEdit = False
        Me.colIZNOS.OptionsColumn.AllowFocus = False
        Me.colIZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colIZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IZNOS", "{0:n2}")})
        Me.colIZNOS.Visible = True
        Me.colIZNOS.VisibleIndex = 6
        Me.colIZNOS.Width = 50
        '
        'colKNJIGA
        '
        Me.colKNJIGA.FieldName = "KNJIGA"
        Me.colKNJIGA.Name = "colKNJIGA"
        Me.colKNJIGA.OptionsColumn.AllowEdit = False
        Me.colKNJIGA.OptionsColumn.AllowFocus = False
        Me.colKNJIGA.OptionsColumn.ShowInExpressionEditor = False
        Me.colKNJIGA.Width = 55
        '
        'colKnjigaNaziv
        '
        Me.colKnjigaNaziv.FieldName = "KnjigaNaziv"
        Me.colKnjigaNaziv.Name = "colKnjigaNaziv"
        Me.colKnjigaNaziv.OptionsColumn.AllowEdit = False
        Me.colKnjigaNaziv.OptionsColumn.AllowFocus = False
        Me.colKnjigaNaziv.Visible = True
        Me.colKnjigaNaziv.VisibleIndex = 5
        '
        'colPDV1
        '
        Me.colPDV1.AppearanceCell.Options.UseTextOptions = True
        Me.colPDV1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPDV1.AppearanceHeader.Options.UseTextOptions = True
        Me.colPDV1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPDV1.DisplayFormat.FormatString = "n2"
        Me.colPDV1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPDV1.FieldName = "PDV1"
        Me.colPDV1.Name = "colPDV1"
        Me.colPDV1.OptionsColumn.AllowEdit = False
        Me.colPDV1.OptionsColumn.AllowFocus = False
        Me.colPDV1.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPDV1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PDV1", "{0:n2}")})
        Me.colPDV1.Visible = True
        Me.colPDV1.VisibleIndex = 7
        Me.colPDV1.Width = 55
        '
        'colPDV2
        '
        Me.colPDV2.AppearanceCell.Options.UseTextOptions = True
        Me.colPDV2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPDV2.AppearanceHeader.Options.UseTextOptions = True
        Me.colPDV2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPDV2.DisplayFormat.FormatString = "n2"
        Me.colPDV2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPDV2.FieldName = "PDV2"
        Me.colPDV2.Name = "colPDV2"
        Me.colPDV2.OptionsColumn.AllowEdit = False
        Me.colPDV2.OptionsColumn.AllowFocus = False
        Me.colPDV2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPDV2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PDV2", "{0:n2}")})
        Me.colPDV2.Visible = True
        Me.colPDV2.VisibleIndex = 8
        Me.colPDV2.Width = 55
        '
        'colPDV3
        '
        Me.colPDV3.AppearanceCell.Options.UseTextOptions = True
        Me.colPDV3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPDV3.AppearanceHeader.Options.UseTextOptions = True
        Me.colPDV3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPDV3.DisplayFormat.FormatString = "n2"
        Me.colPDV3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPDV3.FieldName = "PDV3"
        Me.colPDV3.Name = "colPDV3"
        Me.colPDV3.OptionsColumn.AllowEdit = False
        Me.colPDV3.OptionsColumn.AllowFocus = False
        Me.colPDV3.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPDV3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PDV3", "{0:n2}")})
        Me.colPDV3.Visible = True
        Me.colPDV3.VisibleIndex = 9
        Me.colPDV3.Width = 63
        '
        'colOPIS
        '
        Me.colOPIS.FieldName = "OPIS"
        Me.colOPIS.Name = "colOPIS"
        Me.colOPIS.OptionsColumn.AllowEdit = False
        Me.colOPIS.OptionsColumn.AllowFocus = False
        Me.colOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOPIS.Visible = True
        Me.colOPIS.VisibleIndex = 10
        Me.colOPIS.Width = 101
        '
        'colDATNALOG
        '
        Me.colDATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.colDATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.colDATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATNALOG.DisplayFormat.FormatString = "d"
        Me.colDATNALOG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATNALOG.FieldName = "DATNALOG"
        Me.colDATNALOG.Name = "colDATNALOG"
        Me.colDATNALOG.OptionsColumn.AllowEdit = False
        Me.colDATNALOG.OptionsColumn.AllowFocus = False
        Me.colDATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDATNALOG.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        '
        'colGKM_DDC
        '
        Me.colGKM_DDC.FieldName = "GKM_DDC"
        Me.colGKM_DDC.Name = "colGKM_DDC"
        Me.colGKM_DDC.OptionsColumn.AllowEdit = False
        Me.colGKM_DDC.OptionsColumn.AllowFocus = False
        Me.colGKM_DDC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colGRADID
        '
        Me.colGRADID.FieldName = "GRADID"
        Me.colGRADID.Name = "colGRADID"
        Me.colGRADID.OptionsColumn.AllowEdit = False
        Me.colGRADID.OptionsColumn.AllowFocus = False
        Me.colGRADID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colBoja
        '
        Me.colBoja.Caption = "boja"
        Me.colBoja.FieldName = "BOJA"
        Me.colBoja.Name = "colBoja"
        Me.colBoja.OptionsColumn.AllowEdit = False
        Me.colBoja.OptionsColumn.AllowFocus = False
        Me.colBoja.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colGKM_OBRJED
        '
        Me.colGKM_OBRJED.FieldName = "GKM_OBRJED"
        Me.colGKM_OBRJED.Name = "colGKM_OBRJED"
        Me.colGKM_OBRJED.OptionsColumn.AllowEdit = False
        Me.colGKM_OBRJED.OptionsColumn.AllowFocus = False
        Me.colGKM_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_OBRJED.Visible = True
        Me.colGKM_OBRJED.VisibleIndex = 11
        '
        'colNalog
        '
        Me.colNalog.Caption = "nalog"
        Me.colNalog.FieldName = "NAL"
        Me.colNalog.Name = "colNalog"
        Me.colNalog.OptionsColumn.AllowEdit = False
        Me.colNalog.OptionsColumn.AllowFocus = False
        Me.colNalog.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colD_PDV
        '
        Me.colD_PDV.FieldName = "D_PDV"
        Me.colD_PDV.Name = "colD_PDV"
        Me.colD_PDV.OptionsColumn.AllowEdit = False
        Me.colD_PDV.OptionsColumn.AllowFocus = False
        Me.colD_PDV.OptionsColumn.ShowInCustomizationForm = False
        Me.colD_PDV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colDPDVNaziv
        '
        Me.colDPDVNaziv.FieldName = "DPDVNaziv"
        Me.colDPDVNaziv.Name = "colDPDVNaziv"
        Me.colDPDVNaziv.OptionsColumn.AllowEdit = False
        Me.colDPDVNaziv.OptionsColumn.AllowFocus = False
        Me.colDPDVNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colGKM_GALRANIA
        '
        Me.colGKM_GALRANIA.Caption = "nap"
        Me.colGKM_GALRANIA.FieldName = "GKM_GALRANIA"
        Me.colGKM_GALRANIA.Name = "colGKM_GALRANIA"
        Me.colGKM_GALRANIA.OptionsColumn.AllowEdit = False
        Me.colGKM_GALRANIA.OptionsColumn.AllowFocus = False
        Me.colGKM_GALRANIA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colP_SIFRA
        '
        Me.colP_SIFRA.Caption = "partner"
        Me.colP_SIFRA.FieldName = "P_SIFRA"
        Me.colP_SIFRA.Name = "colP_SIFRA"
        Me.colP_SIFRA.OptionsColumn.AllowEdit = False
        Me.colP_SIFRA.OptionsColumn.AllowFocus = False
        Me.colP_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colOSN2
        '
        Me.colOSN2.AppearanceCell.Options.UseTextOptions = True
        Me.colOSN2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOSN2.AppearanceHeader.Options.UseTextOptions = True
        Me.colOSN2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOSN2.Caption = "osn2"
        Me.colOSN2.DisplayFormat.FormatString = "n2"
        Me.colOSN2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOSN2.FieldName = "OSN2"
        Me.colOSN2.Name = "colOSN2"
        Me.colOSN2.OptionsColumn.AllowEdit = False
        Me.colOSN2.OptionsColumn.AllowFocus = False
        Me.colOSN2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOSN2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OSN2", "{0:n2}")})
        '
        'colTip
        '
        Me.colTip.Caption = "Tip"
        Me.colTip.FieldName = "P_TIP"
        Me.colTip.Name = "colTip"
        Me.colTip.OptionsColumn.AllowEdit = False
        Me.colTip.OptionsColumn.AllowFocus = False
        Me.colTip.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colGKM_GALRANIA2
        '
        Me.colGKM_GALRANIA2.Caption = "JCI"
        Me.colGKM_GALRANIA2.FieldName = "GKM_GALRANIA2"
        Me.colGKM_GALRANIA2.Name = "colGKM_GALRANIA2"
        Me.colGKM_GALRANIA2.OptionsColumn.AllowEdit = False
        Me.colGKM_GALRANIA2.OptionsColumn.AllowFocus = False
        Me.colGKM_GALRANIA2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colGKM_OPOMENA2
        '
        Me.colGKM_OPOMENA2.Caption = "DAT JCI"
        Me.colGKM_OPOMENA2.DisplayFormat.FormatString = "d"
        Me.colGKM_OPOMENA2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colGKM_OPOMENA2.FieldName = "GKM_OPOMENA2"
        Me.colGKM_OPOMENA2.Name = "colGKM_OPOMENA2"
        Me.colGKM_OPOMENA2.OptionsColumn.AllowEdit = False
        Me.colGKM_OPOMENA2.OptionsColumn.AllowFocus = False
        Me.colGKM_OPOMENA2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPIB
        '
        Me.colPIB.Caption = "PIB"
        Me.colPIB.FieldName = "P_PIB_LK"
        Me.colPIB.Name = "colPIB"
        Me.colPIB.OptionsColumn.AllowEdit = False
        Me.colPIB.OptionsColumn.AllowFocus = False
        Me.colPIB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(684, 521)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 8
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(684, 481)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 7
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(684, 443)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 6
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'picKIF
        '
        Me.picKIF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picKIF.EditValue = resources.GetObject("picKIF.EditValue")
        Me.picKIF.Location = New System.Drawing.Point(716, 12)
        Me.picKIF.Name = "picKIF"
        Me.picKIF.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picKIF.Properties.Appearance.Options.UseBackColor = True
        Me.picKIF.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picKIF.Properties.ShowMenu = False
        Me.picKIF.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.picKIF.Size = New System.Drawing.Size(64, 64)
        Me.picKIF.TabIndex = 9
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(757, 82)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 11
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 10
        '
        'GCStavka
        '
        Me.GCStavka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCStavka.Controls.Add(Me.gcJCI)
        Me.GCStavka.Controls.Add(Me.txtOSN2)
        Me.GCStavka.Controls.Add(Me.lblGalrania)
        Me.GCStavka.Controls.Add(Me.txtGalrania)
        Me.GCStavka.Controls.Add(Me.ComboDPDV)
        Me.GCStavka.Controls.Add(Me.lblDPDV)
        Me.GCStavka.Controls.Add(Me.LookUpGrad)
        Me.GCStavka.Controls.Add(Me.lblMjestoIzdavanja)
        Me.GCStavka.Controls.Add(Me.lblPDV3)
        Me.GCStavka.Controls.Add(Me.cePDV3)
        Me.GCStavka.Controls.Add(Me.lblPDV2)
        Me.GCStavka.Controls.Add(Me.lblPDV1)
        Me.GCStavka.Controls.Add(Me.lblKnjiga)
        Me.GCStavka.Controls.Add(Me.cePDV2)
        Me.GCStavka.Controls.Add(Me.cePDV1)
        Me.GCStavka.Controls.Add(Me.cboKnjiga)
        Me.GCStavka.Controls.Add(Me.lblOpis)
        Me.GCStavka.Controls.Add(Me.lblIznos)
        Me.GCStavka.Controls.Add(Me.lblDatum)
        Me.GCStavka.Controls.Add(Me.txtOpis)
        Me.GCStavka.Controls.Add(Me.txtIznos)
        Me.GCStavka.Controls.Add(Me.txtDatum)
        Me.GCStavka.Controls.Add(Me.txtDOK)
        Me.GCStavka.Controls.Add(Me.lblDok)
        Me.GCStavka.Controls.Add(Me.btnOtkazi)
        Me.GCStavka.Controls.Add(Me.btnSnimi)
        Me.GCStavka.Location = New System.Drawing.Point(12, 293)
        Me.GCStavka.Name = "GCStavka"
        Me.GCStavka.Size = New System.Drawing.Size(666, 262)
        Me.GCStavka.TabIndex = 11
        Me.GCStavka.Text = "GCStavka"
        Me.GCStavka.Visible = False
        '
        'gcJCI
        '
        Me.gcJCI.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcJCI.Controls.Add(Me.LabelControl2)
        Me.gcJCI.Controls.Add(Me.LabelControl1)
        Me.gcJCI.Controls.Add(Me.txtOPOMENA2)
        Me.gcJCI.Controls.Add(Me.txtGalrania2)
        Me.gcJCI.Location = New System.Drawing.Point(279, 28)
        Me.gcJCI.Name = "gcJCI"
        Me.gcJCI.Size = New System.Drawing.Size(382, 50)
        Me.gcJCI.TabIndex = 22
        Me.gcJCI.Text = "JCI"
        Me.gcJCI.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(210, 28)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl2.TabIndex = 13
        Me.LabelControl2.Text = "Datum:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl1.TabIndex = 12
        Me.LabelControl1.Text = "Broj:"
        '
        'txtOPOMENA2
        '
        Me.txtOPOMENA2.EditValue = ""
        Me.txtOPOMENA2.EnterMoveNextControl = True
        Me.txtOPOMENA2.Location = New System.Drawing.Point(251, 25)
        Me.txtOPOMENA2.Name = "txtOPOMENA2"
        Me.txtOPOMENA2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOPOMENA2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOPOMENA2.Properties.MaxLength = 30
        Me.txtOPOMENA2.Size = New System.Drawing.Size(126, 20)
        Me.txtOPOMENA2.TabIndex = 6
        '
        'txtGalrania2
        '
        Me.txtGalrania2.EditValue = ""
        Me.txtGalrania2.EnterMoveNextControl = True
        Me.txtGalrania2.Location = New System.Drawing.Point(45, 25)
        Me.txtGalrania2.Name = "txtGalrania2"
        Me.txtGalrania2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtGalrania2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtGalrania2.Properties.MaxLength = 100
        Me.txtGalrania2.Size = New System.Drawing.Size(116, 20)
        Me.txtGalrania2.TabIndex = 5
        '
        'txtOSN2
        '
        Me.txtOSN2.EditValue = ""
        Me.txtOSN2.Enabled = False
        Me.txtOSN2.EnterMoveNextControl = True
        Me.txtOSN2.Location = New System.Drawing.Point(272, 181)
        Me.txtOSN2.Name = "txtOSN2"
        Me.txtOSN2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOSN2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOSN2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOSN2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOSN2.Properties.DisplayFormat.FormatString = "n2"
        Me.txtOSN2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOSN2.Properties.MaxLength = 10
        Me.txtOSN2.Size = New System.Drawing.Size(126, 20)
        Me.txtOSN2.TabIndex = 21
        '
        'lblGalrania
        '
        Me.lblGalrania.Location = New System.Drawing.Point(446, 84)
        Me.lblGalrania.Name = "lblGalrania"
        Me.lblGalrania.Size = New System.Drawing.Size(47, 13)
        Me.lblGalrania.TabIndex = 20
        Me.lblGalrania.Text = "lblGalrania"
        '
        'txtGalrania
        '
        Me.txtGalrania.EditValue = ""
        Me.txtGalrania.EnterMoveNextControl = True
        Me.txtGalrania.Location = New System.Drawing.Point(446, 103)
        Me.txtGalrania.Name = "txtGalrania"
        Me.txtGalrania.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtGalrania.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtGalrania.Properties.MaxLength = 100
        Me.txtGalrania.Size = New System.Drawing.Size(215, 20)
        Me.txtGalrania.TabIndex = 4
        '
        'ComboDPDV
        '
        Me.ComboDPDV.Location = New System.Drawing.Point(140, 129)
        Me.ComboDPDV.Name = "ComboDPDV"
        Me.ComboDPDV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboDPDV.Properties.DropDownRows = 11
        Me.ComboDPDV.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboDPDV.Size = New System.Drawing.Size(300, 20)
        Me.ComboDPDV.TabIndex = 5
        '
        'lblDPDV
        '
        Me.lblDPDV.Location = New System.Drawing.Point(31, 132)
        Me.lblDPDV.Name = "lblDPDV"
        Me.lblDPDV.Size = New System.Drawing.Size(36, 13)
        Me.lblDPDV.TabIndex = 4
        Me.lblDPDV.Text = "lblDPDV"
        '
        'LookUpGrad
        '
        Me.LookUpGrad.EnterMoveNextControl = True
        Me.LookUpGrad.Location = New System.Drawing.Point(394, 232)
        Me.LookUpGrad.Name = "LookUpGrad"
        Me.LookUpGrad.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpGrad.Properties.Appearance.Options.UseFont = True
        Me.LookUpGrad.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpGrad.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpGrad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpGrad.Properties.DropDownRows = 6
        Me.LookUpGrad.Properties.ImmediatePopup = True
        Me.LookUpGrad.Properties.NullText = ""
        Me.LookUpGrad.Properties.ShowFooter = False
        Me.LookUpGrad.Properties.ShowHeader = False
        Me.LookUpGrad.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpGrad.Size = New System.Drawing.Size(300, 20)
        Me.LookUpGrad.TabIndex = 15
        Me.LookUpGrad.Visible = False
        '
        'lblMjestoIzdavanja
        '
        Me.lblMjestoIzdavanja.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjestoIzdavanja.Appearance.Options.UseFont = True
        Me.lblMjestoIzdavanja.Location = New System.Drawing.Point(279, 235)
        Me.lblMjestoIzdavanja.Name = "lblMjestoIzdavanja"
        Me.lblMjestoIzdavanja.Size = New System.Drawing.Size(97, 14)
        Me.lblMjestoIzdavanja.TabIndex = 14
        Me.lblMjestoIzdavanja.Text = "lblMjestoIzdavanja"
        Me.lblMjestoIzdavanja.Visible = False
        '
        'lblPDV3
        '
        Me.lblPDV3.Location = New System.Drawing.Point(31, 236)
        Me.lblPDV3.Name = "lblPDV3"
        Me.lblPDV3.Size = New System.Drawing.Size(35, 13)
        Me.lblPDV3.TabIndex = 12
        Me.lblPDV3.Text = "lblPDV3"
        '
        'cePDV3
        '
        Me.cePDV3.EnterMoveNextControl = True
        Me.cePDV3.Location = New System.Drawing.Point(140, 233)
        Me.cePDV3.Name = "cePDV3"
        Me.cePDV3.Properties.Appearance.Options.UseTextOptions = True
        Me.cePDV3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cePDV3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePDV3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePDV3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePDV3.Properties.DisplayFormat.FormatString = "n2"
        Me.cePDV3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDV3.Properties.EditFormat.FormatString = "n2"
        Me.cePDV3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDV3.Properties.Mask.EditMask = "n2"
        Me.cePDV3.Size = New System.Drawing.Size(126, 20)
        Me.cePDV3.TabIndex = 13
        '
        'lblPDV2
        '
        Me.lblPDV2.Location = New System.Drawing.Point(31, 210)
        Me.lblPDV2.Name = "lblPDV2"
        Me.lblPDV2.Size = New System.Drawing.Size(35, 13)
        Me.lblPDV2.TabIndex = 10
        Me.lblPDV2.Text = "lblPDV2"
        '
        'lblPDV1
        '
        Me.lblPDV1.Location = New System.Drawing.Point(31, 184)
        Me.lblPDV1.Name = "lblPDV1"
        Me.lblPDV1.Size = New System.Drawing.Size(35, 13)
        Me.lblPDV1.TabIndex = 8
        Me.lblPDV1.Text = "lblPDV1"
        '
        'lblKnjiga
        '
        Me.lblKnjiga.Location = New System.Drawing.Point(31, 158)
        Me.lblKnjiga.Name = "lblKnjiga"
        Me.lblKnjiga.Size = New System.Drawing.Size(39, 13)
        Me.lblKnjiga.TabIndex = 6
        Me.lblKnjiga.Text = "lblKnjiga"
        '
        'cePDV2
        '
        Me.cePDV2.EnterMoveNextControl = True
        Me.cePDV2.Location = New System.Drawing.Point(140, 207)
        Me.cePDV2.Name = "cePDV2"
        Me.cePDV2.Properties.Appearance.Options.UseTextOptions = True
        Me.cePDV2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cePDV2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePDV2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePDV2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePDV2.Properties.DisplayFormat.FormatString = "n2"
        Me.cePDV2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDV2.Properties.EditFormat.FormatString = "n2"
        Me.cePDV2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDV2.Properties.Mask.EditMask = "n2"
        Me.cePDV2.Size = New System.Drawing.Size(126, 20)
        Me.cePDV2.TabIndex = 11
        '
        'cePDV1
        '
        Me.cePDV1.EnterMoveNextControl = True
        Me.cePDV1.Location = New System.Drawing.Point(140, 181)
        Me.cePDV1.Name = "cePDV1"
        Me.cePDV1.Properties.Appearance.Options.UseTextOptions = True
        Me.cePDV1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cePDV1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePDV1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePDV1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePDV1.Properties.DisplayFormat.FormatString = "n2"
        Me.cePDV1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDV1.Properties.EditFormat.FormatString = "n2"
        Me.cePDV1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDV1.Properties.Mask.EditMask = "n2"
        Me.cePDV1.Size = New System.Drawing.Size(126, 20)
        Me.cePDV1.TabIndex = 9
        '
        'cboKnjiga
        '
        Me.cboKnjiga.EnterMoveNextControl = True
        Me.cboKnjiga.Location = New System.Drawing.Point(140, 155)
        Me.cboKnjiga.Name = "cboKnjiga"
        Me.cboKnjiga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboKnjiga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboKnjiga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboKnjiga.Properties.NullText = ""
        Me.cboKnjiga.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboKnjiga.Properties.ShowFooter = False
        Me.cboKnjiga.Properties.ShowHeader = False
        Me.cboKnjiga.Size = New System.Drawing.Size(300, 20)
        Me.cboKnjiga.TabIndex = 7
        '
        'lblOpis
        '
        Me.lblOpis.Location = New System.Drawing.Point(31, 106)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Size = New System.Drawing.Size(31, 13)
        Me.lblOpis.TabIndex = 18
        Me.lblOpis.Text = "lblOpis"
        '
        'lblIznos
        '
        Me.lblIznos.Location = New System.Drawing.Point(31, 80)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Size = New System.Drawing.Size(36, 13)
        Me.lblIznos.TabIndex = 17
        Me.lblIznos.Text = "lblIznos"
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(31, 54)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 16
        Me.lblDatum.Text = "lblDatum"
        '
        'txtOpis
        '
        Me.txtOpis.EditValue = ""
        Me.txtOpis.EnterMoveNextControl = True
        Me.txtOpis.Location = New System.Drawing.Point(140, 103)
        Me.txtOpis.Name = "txtOpis"
        Me.txtOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOpis.Properties.MaxLength = 100
        Me.txtOpis.Size = New System.Drawing.Size(300, 20)
        Me.txtOpis.TabIndex = 3
        '
        'txtIznos
        '
        Me.txtIznos.EditValue = ""
        Me.txtIznos.Enabled = False
        Me.txtIznos.EnterMoveNextControl = True
        Me.txtIznos.Location = New System.Drawing.Point(140, 77)
        Me.txtIznos.Name = "txtIznos"
        Me.txtIznos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIznos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIznos.Properties.DisplayFormat.FormatString = "n2"
        Me.txtIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtIznos.Properties.MaxLength = 10
        Me.txtIznos.Size = New System.Drawing.Size(126, 20)
        Me.txtIznos.TabIndex = 2
        '
        'txtDatum
        '
        Me.txtDatum.EditValue = ""
        Me.txtDatum.Enabled = False
        Me.txtDatum.EnterMoveNextControl = True
        Me.txtDatum.Location = New System.Drawing.Point(140, 51)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDatum.Properties.MaxLength = 10
        Me.txtDatum.Size = New System.Drawing.Size(126, 20)
        Me.txtDatum.TabIndex = 1
        '
        'txtDOK
        '
        Me.txtDOK.EditValue = ""
        Me.txtDOK.Enabled = False
        Me.txtDOK.EnterMoveNextControl = True
        Me.txtDOK.Location = New System.Drawing.Point(140, 25)
        Me.txtDOK.Name = "txtDOK"
        Me.txtDOK.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDOK.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDOK.Properties.MaxLength = 30
        Me.txtDOK.Size = New System.Drawing.Size(126, 20)
        Me.txtDOK.TabIndex = 0
        '
        'lblDok
        '
        Me.lblDok.Location = New System.Drawing.Point(31, 28)
        Me.lblDok.Name = "lblDok"
        Me.lblDok.Size = New System.Drawing.Size(28, 13)
        Me.lblDok.TabIndex = 11
        Me.lblDok.Text = "lblDok"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Appearance.Options.UseTextOptions = True
        Me.btnOtkazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(565, 225)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 17
        Me.btnOtkazi.Text = "btnOtkazi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(565, 187)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 16
        Me.btnSnimi.Text = "btnSnimi"
        '
        'GCPrint
        '
        Me.GCPrint.Controls.Add(Me.ceUPDV)
        Me.GCPrint.Controls.Add(Me.ceBezRekap)
        Me.GCPrint.Controls.Add(Me.cboPeriodi)
        Me.GCPrint.Controls.Add(Me.ceProsireni)
        Me.GCPrint.Controls.Add(Me.ceIzvan)
        Me.GCPrint.Controls.Add(Me.lblVN)
        Me.GCPrint.Controls.Add(Me.LookUpVN)
        Me.GCPrint.Controls.Add(Me.lblKnjigaPrint)
        Me.GCPrint.Controls.Add(Me.cboKnjigaPrint)
        Me.GCPrint.Controls.Add(Me.deDoDatuma)
        Me.GCPrint.Controls.Add(Me.deOdDatuma)
        Me.GCPrint.Controls.Add(Me.lblDoDatuma)
        Me.GCPrint.Controls.Add(Me.lblOdDatuma)
        Me.GCPrint.Controls.Add(Me.btnPrintOtkazi)
        Me.GCPrint.Controls.Add(Me.btnPrintPrint)
        Me.GCPrint.Location = New System.Drawing.Point(406, 12)
        Me.GCPrint.Name = "GCPrint"
        Me.GCPrint.Size = New System.Drawing.Size(345, 295)
        Me.GCPrint.TabIndex = 6
        Me.GCPrint.Text = "GCPrint"
        Me.GCPrint.Visible = False
        '
        'ceUPDV
        '
        Me.ceUPDV.EnterMoveNextControl = True
        Me.ceUPDV.Location = New System.Drawing.Point(122, 168)
        Me.ceUPDV.Name = "ceUPDV"
        Me.ceUPDV.Properties.Caption = "ceUPDV"
        Me.ceUPDV.Size = New System.Drawing.Size(208, 20)
        Me.ceUPDV.TabIndex = 29
        Me.ceUPDV.Visible = False
        '
        'ceBezRekap
        '
        Me.ceBezRekap.EnterMoveNextControl = True
        Me.ceBezRekap.Location = New System.Drawing.Point(122, 208)
        Me.ceBezRekap.Name = "ceBezRekap"
        Me.ceBezRekap.Properties.Caption = "Bez Rekapitulacije"
        Me.ceBezRekap.Size = New System.Drawing.Size(208, 20)
        Me.ceBezRekap.TabIndex = 28
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(250, 45)
        Me.cboPeriodi.Name = "cboPeriodi"
        Me.cboPeriodi.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboPeriodi.Properties.Appearance.Options.UseBackColor = True
        Me.cboPeriodi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboPeriodi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPeriodi.Properties.DropDownRows = 8
        Me.cboPeriodi.Size = New System.Drawing.Size(18, 18)
        Me.cboPeriodi.TabIndex = 27
        Me.cboPeriodi.TabStop = False
        '
        'ceProsireni
        '
        Me.ceProsireni.EditValue = True
        Me.ceProsireni.EnterMoveNextControl = True
        Me.ceProsireni.Location = New System.Drawing.Point(122, 188)
        Me.ceProsireni.Name = "ceProsireni"
        Me.ceProsireni.Properties.Caption = "ceProsireni"
        Me.ceProsireni.Size = New System.Drawing.Size(208, 20)
        Me.ceProsireni.TabIndex = 9
        Me.ceProsireni.Visible = False
        '
        'ceIzvan
        '
        Me.ceIzvan.EnterMoveNextControl = True
        Me.ceIzvan.Location = New System.Drawing.Point(122, 148)
        Me.ceIzvan.Name = "ceIzvan"
        Me.ceIzvan.Properties.Caption = "ceIzvan"
        Me.ceIzvan.Size = New System.Drawing.Size(208, 20)
        Me.ceIzvan.TabIndex = 8
        Me.ceIzvan.Visible = False
        '
        'lblVN
        '
        Me.lblVN.Location = New System.Drawing.Point(15, 125)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(23, 13)
        Me.lblVN.TabIndex = 26
        Me.lblVN.Text = "lblVN"
        '
        'LookUpVN
        '
        Me.LookUpVN.EnterMoveNextControl = True
        Me.LookUpVN.Location = New System.Drawing.Point(122, 122)
        Me.LookUpVN.Name = "LookUpVN"
        Me.LookUpVN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpVN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpVN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpVN.Properties.DropDownRows = 10
        Me.LookUpVN.Properties.ImmediatePopup = True
        Me.LookUpVN.Properties.NullText = ""
        Me.LookUpVN.Properties.ShowFooter = False
        Me.LookUpVN.Properties.ShowHeader = False
        Me.LookUpVN.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpVN.Size = New System.Drawing.Size(208, 20)
        Me.LookUpVN.TabIndex = 7
        '
        'lblKnjigaPrint
        '
        Me.lblKnjigaPrint.Location = New System.Drawing.Point(15, 99)
        Me.lblKnjigaPrint.Name = "lblKnjigaPrint"
        Me.lblKnjigaPrint.Size = New System.Drawing.Size(61, 13)
        Me.lblKnjigaPrint.TabIndex = 4
        Me.lblKnjigaPrint.Text = "lblKnjigaPrint"
        '
        'cboKnjigaPrint
        '
        Me.cboKnjigaPrint.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboKnjigaPrint.EnterMoveNextControl = True
        Me.cboKnjigaPrint.Location = New System.Drawing.Point(122, 96)
        Me.cboKnjigaPrint.Name = "cboKnjigaPrint"
        Me.cboKnjigaPrint.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboKnjigaPrint.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboKnjigaPrint.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboKnjigaPrint.Properties.NullText = ""
        Me.cboKnjigaPrint.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboKnjigaPrint.Properties.ShowFooter = False
        Me.cboKnjigaPrint.Properties.ShowHeader = False
        Me.cboKnjigaPrint.Size = New System.Drawing.Size(208, 20)
        Me.cboKnjigaPrint.TabIndex = 5
        '
        'deDoDatuma
        '
        Me.deDoDatuma.EditValue = Nothing
        Me.deDoDatuma.EnterMoveNextControl = True
        Me.deDoDatuma.Location = New System.Drawing.Point(122, 70)
        Me.deDoDatuma.Name = "deDoDatuma"
        Me.deDoDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDoDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDoDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDoDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDoDatuma.Properties.Mask.EditMask = ""
        Me.deDoDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDoDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDoDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 37, 2, 0)
        Me.deDoDatuma.Size = New System.Drawing.Size(118, 20)
        Me.deDoDatuma.TabIndex = 3
        '
        'deOdDatuma
        '
        Me.deOdDatuma.EditValue = Nothing
        Me.deOdDatuma.EnterMoveNextControl = True
        Me.deOdDatuma.Location = New System.Drawing.Point(122, 44)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 36, 47, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(118, 20)
        Me.deOdDatuma.TabIndex = 1
        '
        'lblDoDatuma
        '
        Me.lblDoDatuma.Location = New System.Drawing.Point(15, 72)
        Me.lblDoDatuma.Name = "lblDoDatuma"
        Me.lblDoDatuma.Size = New System.Drawing.Size(53, 13)
        Me.lblDoDatuma.TabIndex = 2
        Me.lblDoDatuma.Text = "Do Datuma"
        '
        'lblOdDatuma
        '
        Me.lblOdDatuma.Location = New System.Drawing.Point(15, 47)
        Me.lblOdDatuma.Name = "lblOdDatuma"
        Me.lblOdDatuma.Size = New System.Drawing.Size(54, 13)
        Me.lblOdDatuma.TabIndex = 0
        Me.lblOdDatuma.Text = "Od Datuma"
        '
        'btnPrintOtkazi
        '
        Me.btnPrintOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintOtkazi.Appearance.Options.UseTextOptions = True
        Me.btnPrintOtkazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrintOtkazi.Location = New System.Drawing.Point(15, 246)
        Me.btnPrintOtkazi.Name = "btnPrintOtkazi"
        Me.btnPrintOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintOtkazi.TabIndex = 11
        Me.btnPrintOtkazi.Text = "btnPrintOtkazi"
        '
        'btnPrintPrint
        '
        Me.btnPrintPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintPrint.Location = New System.Drawing.Point(234, 246)
        Me.btnPrintPrint.Name = "btnPrintPrint"
        Me.btnPrintPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintPrint.TabIndex = 10
        Me.btnPrintPrint.Text = "btnPrintPrint"
        '
        'picKUF
        '
        Me.picKUF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picKUF.EditValue = resources.GetObject("picKUF.EditValue")
        Me.picKUF.Location = New System.Drawing.Point(716, 124)
        Me.picKUF.Name = "picKUF"
        Me.picKUF.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picKUF.Properties.Appearance.Options.UseBackColor = True
        Me.picKUF.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picKUF.Properties.ShowMenu = False
        Me.picKUF.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.picKUF.Size = New System.Drawing.Size(64, 64)
        Me.picKUF.TabIndex = 13
        '
        'cboGodine
        '
        Me.cboGodine.EnterMoveNextControl = True
        Me.cboGodine.Location = New System.Drawing.Point(12, 12)
        Me.cboGodine.Name = "cboGodine"
        Me.cboGodine.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboGodine.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboGodine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodine.Properties.DropDownRows = 13
        Me.cboGodine.Size = New System.Drawing.Size(110, 20)
        Me.cboGodine.TabIndex = 0
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software Ltd."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCC
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'cboMjesec
        '
        Me.cboMjesec.EnterMoveNextControl = True
        Me.cboMjesec.Location = New System.Drawing.Point(128, 12)
        Me.cboMjesec.Name = "cboMjesec"
        Me.cboMjesec.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboMjesec.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboMjesec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMjesec.Properties.DropDownRows = 13
        Me.cboMjesec.Size = New System.Drawing.Size(110, 20)
        Me.cboMjesec.TabIndex = 14
        '
        'cboVrsta
        '
        Me.cboVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboVrsta.EnterMoveNextControl = True
        Me.cboVrsta.Location = New System.Drawing.Point(577, 12)
        Me.cboVrsta.Name = "cboVrsta"
        Me.cboVrsta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrsta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrsta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrsta.Properties.DropDownRows = 4
        Me.cboVrsta.Properties.NullText = ""
        Me.cboVrsta.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboVrsta.Properties.ShowFooter = False
        Me.cboVrsta.Properties.ShowHeader = False
        Me.cboVrsta.Size = New System.Drawing.Size(101, 20)
        Me.cboVrsta.TabIndex = 16
        Me.cboVrsta.Visible = False
        '
        'GKKUFKIFForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(792, 567)
        Me.Controls.Add(Me.cboVrsta)
        Me.Controls.Add(Me.cboMjesec)
        Me.Controls.Add(Me.cboGodine)
        Me.Controls.Add(Me.picKUF)
        Me.Controls.Add(Me.GCPrint)
        Me.Controls.Add(Me.GCStavka)
        Me.Controls.Add(Me.picKIF)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.GCC)
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(790, 590)
        Me.Name = "GKKUFKIFForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KUFKIFForm"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REP_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKIF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCStavka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCStavka.ResumeLayout(False)
        Me.GCStavka.PerformLayout()
        CType(Me.gcJCI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcJCI.ResumeLayout(False)
        Me.gcJCI.PerformLayout()
        CType(Me.txtOPOMENA2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGalrania2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOSN2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGalrania.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboDPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePDV3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePDV2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePDV1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKnjiga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPrint.ResumeLayout(False)
        Me.GCPrint.PerformLayout()
        CType(Me.ceUPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBezRekap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceProsireni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIzvan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKnjigaPrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKUF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGodine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
