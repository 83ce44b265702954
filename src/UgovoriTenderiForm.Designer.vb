Partial Class UgovoriTenderiForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UgovoriTenderiForm))
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.cboGodinaOd = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_view = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_NewTemp = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUG_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_BROJUGOVORA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_DATUMUGOVORA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_ZAKUPACID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_NASLOV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_TOTALVRIJEDNOST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_ANEXUGOVORA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_STATUSUGOVORAID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_OBJEKATID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_VRSTAFAKTURISANJAID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_DATUMPREDAJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_DATUMPOCETKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_ZAVRSETKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_PREKIDA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_VRSTADJELATNOSTIID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAktivnoNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_BUDZKONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPVZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMPVZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrintMNU = New DevExpress.XtraEditors.DropDownButton()
        Me.popupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnPrint_Ugovor_Standard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrint_Ugovor_Template = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVratiDefaultIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiStaZatvori = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportToExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportXLS = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportIQVIA = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUGS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_TRAZENAKOLICINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_UGOVORENAVPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_UGOVORENAMPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_POPUSTPOS_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_TIPPOPUSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_ISPORUCENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_CARINSKATARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGS_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ORGBROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.MRUNaslov = New DevExpress.XtraEditors.MRUEdit()
        Me.lbnKonto = New DevExpress.XtraEditors.LabelControl()
        Me.txtKonto = New DevExpress.XtraEditors.TextEdit()
        Me.lblKonto = New DevExpress.XtraEditors.LabelControl()
        Me.lblVrijediDo = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumVrijediDo = New DevExpress.XtraEditors.DateEdit()
        Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.txtAnexUgovora = New DevExpress.XtraEditors.TextEdit()
        Me.lblAnexUgovora = New DevExpress.XtraEditors.LabelControl()
        Me.ceUkupnaVrijednost = New DevExpress.XtraEditors.CalcEdit()
        Me.lblUkupnaVrijednost = New DevExpress.XtraEditors.LabelControl()
        Me.lblNaslov = New DevExpress.XtraEditors.LabelControl()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlSta = New DevExpress.XtraEditors.SplitContainerControl()
        Me.txtNapomenaSta = New DevExpress.XtraEditors.TextEdit()
        Me.lblNapomenaSta = New DevExpress.XtraEditors.LabelControl()
        Me.gcVrstaPopusta = New DevExpress.XtraEditors.GroupControl()
        Me.rgVrstaPopusta = New DevExpress.XtraEditors.RadioGroup()
        Me.lblMPC = New DevExpress.XtraEditors.LabelControl()
        Me.ceMPC = New DevExpress.XtraEditors.CalcEdit()
        Me.lblVPC = New DevExpress.XtraEditors.LabelControl()
        Me.ceVPC = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPopustPos = New DevExpress.XtraEditors.LabelControl()
        Me.cePopustPos = New DevExpress.XtraEditors.CalcEdit()
        Me.btnSnimiSta = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupSnimiSta = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lbnNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGodinaOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel1.SuspendLayout()
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel2.SuspendLayout()
        Me.SCC.SuspendLayout()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.MRUNaslov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumVrijediDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumVrijediDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnexUgovora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUkupnaVrijednost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.Panel2.SuspendLayout()
        Me.pnlSta.SuspendLayout()
        CType(Me.txtNapomenaSta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcVrstaPopusta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcVrstaPopusta.SuspendLayout()
        CType(Me.rgVrstaPopusta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupSnimiSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", CType(0, Object), 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", CType(1, Object), 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", CType(2, Object), 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", CType(3, Object), 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", CType(4, Object), 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", CType(5, Object), 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", CType(6, Object), 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", CType(7, Object), 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        Me.Rep_ImageCombo.SmallImages = Me.imlDoc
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
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(861, 8)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 2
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
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(946, 80)
        Me.lblTIP.TabIndex = 3
        Me.lblTIP.Text = "Ovdje dodajete i mijenjate ugovore i tendere."
        '
        'cboGodinaOd
        '
        Me.cboGodinaOd.EnterMoveNextControl = True
        Me.cboGodinaOd.Location = New System.Drawing.Point(12, 52)
        Me.cboGodinaOd.Name = "cboGodinaOd"
        Me.cboGodinaOd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboGodinaOd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboGodinaOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodinaOd.Properties.DropDownRows = 16
        Me.cboGodinaOd.Properties.ImmediatePopup = True
        Me.cboGodinaOd.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboGodinaOd.Size = New System.Drawing.Size(96, 20)
        Me.cboGodinaOd.TabIndex = 25
        '
        'SCC
        '
        Me.SCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(12, 80)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.btnNovoZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.GCZag)
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.btnPrintMNU)
        Me.SCC.Panel2.Controls.Add(Me.btnServisi)
        Me.SCC.Panel2.Controls.Add(Me.btnIzlaz)
        Me.SCC.Panel2.Controls.Add(Me.btnNovaStavka)
        Me.SCC.Panel2.Controls.Add(Me.btnIzmjeniStavku)
        Me.SCC.Panel2.Controls.Add(Me.GCSta)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.Size = New System.Drawing.Size(913, 492)
        Me.SCC.SplitterPosition = 232
        Me.SCC.TabIndex = 53
        Me.SCC.Text = "SplitContainerControl1"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(698, 6)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 15
        Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(807, 6)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 16
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZag.ContextMenuStrip = Me.cm
        Me.GCZag.Location = New System.Drawing.Point(0, 44)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.Size = New System.Drawing.Size(913, 187)
        Me.GCZag.TabIndex = 1
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripMenuItem1, Me.cm_new, Me.cm_NewTemp, Me.cm_Brisi})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(150, 98)
        '
        'cm_view
        '
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(149, 22)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(146, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(149, 22)
        Me.cm_new.Text = "cm_new"
        '
        'cm_NewTemp
        '
        Me.cm_NewTemp.Image = CType(resources.GetObject("cm_NewTemp.Image"), System.Drawing.Image)
        Me.cm_NewTemp.Name = "cm_NewTemp"
        Me.cm_NewTemp.Size = New System.Drawing.Size(149, 22)
        Me.cm_NewTemp.Text = "cm_NewTemp"
        '
        'cm_Brisi
        '
        Me.cm_Brisi.Image = CType(resources.GetObject("cm_Brisi.Image"), System.Drawing.Image)
        Me.cm_Brisi.Name = "cm_Brisi"
        Me.cm_Brisi.Size = New System.Drawing.Size(149, 22)
        Me.cm_Brisi.Text = "cm_Brisi"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUG_ID, Me.colDOCFLAG, Me.colUG_BROJUGOVORA, Me.colUG_DATUMUGOVORA, Me.colUG_ZAKUPACID, Me.colP_NAZIV, Me.colUG_TIP, Me.colUG_NASLOV, Me.colUG_TOTALVRIJEDNOST, Me.colUG_ANEXUGOVORA, Me.colUG_DDC, Me.colUG_STATUSUGOVORAID, Me.colUG_OBJEKATID, Me.colUG_VRSTAFAKTURISANJAID, Me.colUG_DATUMPREDAJE, Me.colUG_DATUMPOCETKA, Me.colUG_ZAVRSETKA, Me.colUG_PREKIDA, Me.colUG_VRSTADJELATNOSTIID, Me.colAktivnoNaziv, Me.colUG_BUDZKONTO, Me.colVPVZ, Me.colMPVZ})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsBehavior.Editable = False
        Me.GVZag.OptionsBehavior.ReadOnly = True
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsFilter.AllowFilterEditor = False
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowGroupPanel = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colUG_BROJUGOVORA, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colUG_DATUMUGOVORA, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colUG_ID
        '
        Me.colUG_ID.Caption = "ID"
        Me.colUG_ID.FieldName = "UG_ID"
        Me.colUG_ID.Name = "colUG_ID"
        Me.colUG_ID.OptionsColumn.AllowEdit = False
        Me.colUG_ID.OptionsColumn.AllowFocus = False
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
        Me.colDOCFLAG.VisibleIndex = 0
        Me.colDOCFLAG.Width = 27
        '
        'colUG_BROJUGOVORA
        '
        Me.colUG_BROJUGOVORA.FieldName = "UG_BROJUGOVORA"
        Me.colUG_BROJUGOVORA.Name = "colUG_BROJUGOVORA"
        Me.colUG_BROJUGOVORA.OptionsColumn.AllowEdit = False
        Me.colUG_BROJUGOVORA.OptionsColumn.AllowFocus = False
        Me.colUG_BROJUGOVORA.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colUG_BROJUGOVORA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colUG_BROJUGOVORA.Visible = True
        Me.colUG_BROJUGOVORA.VisibleIndex = 1
        Me.colUG_BROJUGOVORA.Width = 111
        '
        'colUG_DATUMUGOVORA
        '
        Me.colUG_DATUMUGOVORA.AppearanceCell.Options.UseTextOptions = True
        Me.colUG_DATUMUGOVORA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUG_DATUMUGOVORA.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_DATUMUGOVORA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUG_DATUMUGOVORA.DisplayFormat.FormatString = "d"
        Me.colUG_DATUMUGOVORA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colUG_DATUMUGOVORA.FieldName = "UG_DATUMUGOVORA"
        Me.colUG_DATUMUGOVORA.Name = "colUG_DATUMUGOVORA"
        Me.colUG_DATUMUGOVORA.OptionsColumn.AllowEdit = False
        Me.colUG_DATUMUGOVORA.OptionsColumn.AllowFocus = False
        Me.colUG_DATUMUGOVORA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUG_DATUMUGOVORA.Visible = True
        Me.colUG_DATUMUGOVORA.VisibleIndex = 2
        Me.colUG_DATUMUGOVORA.Width = 111
        '
        'colUG_ZAKUPACID
        '
        Me.colUG_ZAKUPACID.FieldName = "UG_ZAKUPACID"
        Me.colUG_ZAKUPACID.Name = "colUG_ZAKUPACID"
        Me.colUG_ZAKUPACID.OptionsColumn.AllowEdit = False
        Me.colUG_ZAKUPACID.OptionsColumn.AllowFocus = False
        Me.colUG_ZAKUPACID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUG_ZAKUPACID.Visible = True
        Me.colUG_ZAKUPACID.VisibleIndex = 3
        Me.colUG_ZAKUPACID.Width = 95
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 4
        Me.colP_NAZIV.Width = 138
        '
        'colUG_TIP
        '
        Me.colUG_TIP.FieldName = "UG_TIP"
        Me.colUG_TIP.Name = "colUG_TIP"
        Me.colUG_TIP.OptionsColumn.AllowEdit = False
        Me.colUG_TIP.OptionsColumn.AllowFocus = False
        Me.colUG_TIP.OptionsColumn.ShowInCustomizationForm = False
        Me.colUG_TIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUG_NASLOV
        '
        Me.colUG_NASLOV.FieldName = "UG_NASLOV"
        Me.colUG_NASLOV.Name = "colUG_NASLOV"
        Me.colUG_NASLOV.OptionsColumn.AllowEdit = False
        Me.colUG_NASLOV.OptionsColumn.AllowFocus = False
        Me.colUG_NASLOV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUG_NASLOV.Visible = True
        Me.colUG_NASLOV.VisibleIndex = 6
        Me.colUG_NASLOV.Width = 146
        '
        'colUG_TOTALVRIJEDNOST
        '
        Me.colUG_TOTALVRIJEDNOST.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_TOTALVRIJEDNOST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_TOTALVRIJEDNOST.DisplayFormat.FormatString = "n2"
        Me.colUG_TOTALVRIJEDNOST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_TOTALVRIJEDNOST.FieldName = "UG_TOTALVRIJEDNOST"
        Me.colUG_TOTALVRIJEDNOST.Name = "colUG_TOTALVRIJEDNOST"
        Me.colUG_TOTALVRIJEDNOST.OptionsColumn.AllowEdit = False
        Me.colUG_TOTALVRIJEDNOST.OptionsColumn.AllowFocus = False
        Me.colUG_TOTALVRIJEDNOST.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUG_TOTALVRIJEDNOST.Visible = True
        Me.colUG_TOTALVRIJEDNOST.VisibleIndex = 5
        Me.colUG_TOTALVRIJEDNOST.Width = 198
        '
        'colUG_ANEXUGOVORA
        '
        Me.colUG_ANEXUGOVORA.FieldName = "UG_ANEXUGOVORA"
        Me.colUG_ANEXUGOVORA.Name = "colUG_ANEXUGOVORA"
        Me.colUG_ANEXUGOVORA.OptionsColumn.AllowEdit = False
        Me.colUG_ANEXUGOVORA.OptionsColumn.AllowFocus = False
        Me.colUG_ANEXUGOVORA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUG_ANEXUGOVORA.Width = 83
        '
        'colUG_DDC
        '
        Me.colUG_DDC.FieldName = "UG_DDC"
        Me.colUG_DDC.Name = "colUG_DDC"
        Me.colUG_DDC.OptionsColumn.AllowEdit = False
        Me.colUG_DDC.OptionsColumn.AllowFocus = False
        Me.colUG_DDC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colUG_STATUSUGOVORAID
        '
        Me.colUG_STATUSUGOVORAID.AppearanceCell.Options.UseTextOptions = True
        Me.colUG_STATUSUGOVORAID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUG_STATUSUGOVORAID.FieldName = "UG_STATUSUGOVORAID"
        Me.colUG_STATUSUGOVORAID.Name = "colUG_STATUSUGOVORAID"
        Me.colUG_STATUSUGOVORAID.OptionsColumn.AllowEdit = False
        Me.colUG_STATUSUGOVORAID.OptionsColumn.AllowFocus = False
        Me.colUG_STATUSUGOVORAID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUG_STATUSUGOVORAID.Visible = True
        Me.colUG_STATUSUGOVORAID.VisibleIndex = 7
        Me.colUG_STATUSUGOVORAID.Width = 150
        '
        'colUG_OBJEKATID
        '
        Me.colUG_OBJEKATID.FieldName = "UG_OBJEKATID"
        Me.colUG_OBJEKATID.Name = "colUG_OBJEKATID"
        Me.colUG_OBJEKATID.OptionsColumn.AllowEdit = False
        Me.colUG_OBJEKATID.OptionsColumn.AllowFocus = False
        Me.colUG_OBJEKATID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colUG_VRSTAFAKTURISANJAID
        '
        Me.colUG_VRSTAFAKTURISANJAID.FieldName = "UG_VRSTAFAKTURISANJAID"
        Me.colUG_VRSTAFAKTURISANJAID.Name = "colUG_VRSTAFAKTURISANJAID"
        Me.colUG_VRSTAFAKTURISANJAID.OptionsColumn.AllowEdit = False
        Me.colUG_VRSTAFAKTURISANJAID.OptionsColumn.AllowFocus = False
        Me.colUG_VRSTAFAKTURISANJAID.OptionsColumn.ShowInCustomizationForm = False
        Me.colUG_VRSTAFAKTURISANJAID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUG_DATUMPREDAJE
        '
        Me.colUG_DATUMPREDAJE.FieldName = "UG_DATUMPREDAJE"
        Me.colUG_DATUMPREDAJE.Name = "colUG_DATUMPREDAJE"
        Me.colUG_DATUMPREDAJE.OptionsColumn.AllowEdit = False
        Me.colUG_DATUMPREDAJE.OptionsColumn.AllowFocus = False
        Me.colUG_DATUMPREDAJE.OptionsColumn.ShowInCustomizationForm = False
        Me.colUG_DATUMPREDAJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUG_DATUMPOCETKA
        '
        Me.colUG_DATUMPOCETKA.FieldName = "UG_DATUMPOCETKA"
        Me.colUG_DATUMPOCETKA.Name = "colUG_DATUMPOCETKA"
        Me.colUG_DATUMPOCETKA.OptionsColumn.AllowEdit = False
        Me.colUG_DATUMPOCETKA.OptionsColumn.AllowFocus = False
        Me.colUG_DATUMPOCETKA.OptionsColumn.ShowInCustomizationForm = False
        Me.colUG_DATUMPOCETKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUG_ZAVRSETKA
        '
        Me.colUG_ZAVRSETKA.FieldName = "UG_ZAVRSETKA"
        Me.colUG_ZAVRSETKA.Name = "colUG_ZAVRSETKA"
        Me.colUG_ZAVRSETKA.OptionsColumn.AllowEdit = False
        Me.colUG_ZAVRSETKA.OptionsColumn.AllowFocus = False
        Me.colUG_ZAVRSETKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUG_PREKIDA
        '
        Me.colUG_PREKIDA.FieldName = "UG_PREKIDA"
        Me.colUG_PREKIDA.Name = "colUG_PREKIDA"
        Me.colUG_PREKIDA.OptionsColumn.AllowEdit = False
        Me.colUG_PREKIDA.OptionsColumn.AllowFocus = False
        Me.colUG_PREKIDA.OptionsColumn.ShowInCustomizationForm = False
        Me.colUG_PREKIDA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUG_VRSTADJELATNOSTIID
        '
        Me.colUG_VRSTADJELATNOSTIID.FieldName = "UG_VRSTADJELATNOSTIID"
        Me.colUG_VRSTADJELATNOSTIID.Name = "colUG_VRSTADJELATNOSTIID"
        Me.colUG_VRSTADJELATNOSTIID.OptionsColumn.AllowEdit = False
        Me.colUG_VRSTADJELATNOSTIID.OptionsColumn.AllowFocus = False
        Me.colUG_VRSTADJELATNOSTIID.OptionsColumn.ShowInCustomizationForm = False
        Me.colUG_VRSTADJELATNOSTIID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colAktivnoNaziv
        '
        Me.colAktivnoNaziv.FieldName = "AktivnoNaziv"
        Me.colAktivnoNaziv.Name = "colAktivnoNaziv"
        Me.colAktivnoNaziv.OptionsColumn.AllowEdit = False
        Me.colAktivnoNaziv.OptionsColumn.AllowFocus = False
        Me.colAktivnoNaziv.OptionsColumn.ShowInCustomizationForm = False
        Me.colAktivnoNaziv.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colAktivnoNaziv.Width = 55
        '
        'colUG_BUDZKONTO
        '
        Me.colUG_BUDZKONTO.FieldName = "UG_BUDZKONTO"
        Me.colUG_BUDZKONTO.Name = "colUG_BUDZKONTO"
        Me.colUG_BUDZKONTO.OptionsColumn.AllowEdit = False
        Me.colUG_BUDZKONTO.OptionsColumn.AllowFocus = False
        Me.colUG_BUDZKONTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colVPVZ
        '
        Me.colVPVZ.AppearanceCell.Options.UseTextOptions = True
        Me.colVPVZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPVZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colVPVZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPVZ.Caption = "vpv"
        Me.colVPVZ.DisplayFormat.FormatString = "n2"
        Me.colVPVZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPVZ.FieldName = "VPV"
        Me.colVPVZ.Name = "colVPVZ"
        Me.colVPVZ.OptionsColumn.AllowEdit = False
        Me.colVPVZ.OptionsColumn.AllowFocus = False
        Me.colVPVZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colMPVZ
        '
        Me.colMPVZ.AppearanceCell.Options.UseTextOptions = True
        Me.colMPVZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPVZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colMPVZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPVZ.Caption = "mpv"
        Me.colMPVZ.DisplayFormat.FormatString = "n2"
        Me.colMPVZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPVZ.FieldName = "MPV"
        Me.colMPVZ.Name = "colMPVZ"
        Me.colMPVZ.OptionsColumn.AllowEdit = False
        Me.colMPVZ.OptionsColumn.AllowFocus = False
        Me.colMPVZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'btnPrintMNU
        '
        Me.btnPrintMNU.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintMNU.DropDownControl = Me.popupPrint
        Me.btnPrintMNU.Location = New System.Drawing.Point(112, 215)
        Me.btnPrintMNU.Name = "btnPrintMNU"
        Me.btnPrintMNU.Size = New System.Drawing.Size(103, 32)
        Me.btnPrintMNU.TabIndex = 16
        Me.btnPrintMNU.Text = "btnPrintMNU"
        '
        'popupPrint
        '
        Me.popupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrint_Ugovor_Standard), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrint_Ugovor_Template)})
        Me.popupPrint.Manager = Me.BarManager1
        Me.popupPrint.Name = "popupPrint"
        '
        'btnPrint_Ugovor_Standard
        '
        Me.btnPrint_Ugovor_Standard.Caption = "btnPrint_Ugovor_Standard"
        Me.btnPrint_Ugovor_Standard.Id = 3
        Me.btnPrint_Ugovor_Standard.ImageOptions.Image = CType(resources.GetObject("btnPrint_Ugovor_Standard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint_Ugovor_Standard.Name = "btnPrint_Ugovor_Standard"
        '
        'btnPrint_Ugovor_Template
        '
        Me.btnPrint_Ugovor_Template.Caption = "btnPrint_Ugovor_Template"
        Me.btnPrint_Ugovor_Template.Id = 6
        Me.btnPrint_Ugovor_Template.Name = "btnPrint_Ugovor_Template"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSnimiIzgled, Me.btnVratiDefaultIzgled, Me.btnSnimiStaZatvori, Me.btnPrint_Ugovor_Standard, Me.btnExportToExcel, Me.btnImportXLS, Me.btnPrint_Ugovor_Template, Me.btnExportIQVIA})
        Me.BarManager1.MaxItemId = 8
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(937, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 574)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(937, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 574)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(937, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 574)
        '
        'btnSnimiIzgled
        '
        Me.btnSnimiIzgled.Caption = "btnSnimiIzgled"
        Me.btnSnimiIzgled.Id = 0
        Me.btnSnimiIzgled.ImageOptions.Image = CType(resources.GetObject("btnSnimiIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSnimiIzgled.Name = "btnSnimiIzgled"
        '
        'btnVratiDefaultIzgled
        '
        Me.btnVratiDefaultIzgled.Caption = "btnVratiDefaultIzgled"
        Me.btnVratiDefaultIzgled.Id = 1
        Me.btnVratiDefaultIzgled.ImageOptions.Image = CType(resources.GetObject("btnVratiDefaultIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVratiDefaultIzgled.Name = "btnVratiDefaultIzgled"
        '
        'btnSnimiStaZatvori
        '
        Me.btnSnimiStaZatvori.Caption = "btnSnimiStaZatvori"
        Me.btnSnimiStaZatvori.Id = 2
        Me.btnSnimiStaZatvori.Name = "btnSnimiStaZatvori"
        '
        'btnExportToExcel
        '
        Me.btnExportToExcel.Caption = "Export Excel..."
        Me.btnExportToExcel.Id = 4
        Me.btnExportToExcel.ImageOptions.Image = CType(resources.GetObject("btnExportToExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportToExcel.Name = "btnExportToExcel"
        '
        'btnImportXLS
        '
        Me.btnImportXLS.Caption = "Import Excel..."
        Me.btnImportXLS.Id = 5
        Me.btnImportXLS.ImageOptions.Image = CType(resources.GetObject("btnImportXLS.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportXLS.Name = "btnImportXLS"
        '
        'btnExportIQVIA
        '
        Me.btnExportIQVIA.Caption = "Export IQVIA..."
        Me.btnExportIQVIA.Id = 7
        Me.btnExportIQVIA.ImageOptions.Image = CType(resources.GetObject("btnExportIQVIA.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportIQVIA.Name = "btnExportIQVIA"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(221, 215)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 15
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVratiDefaultIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportToExcel, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportXLS), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportIQVIA)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(3, 215)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 13
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(698, 215)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 10
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(807, 215)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 9
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(913, 209)
        Me.GCSta.TabIndex = 2
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUGS_ID, Me.colUGS_SIFRA, Me.colART_NAZIV, Me.colUGS_TRAZENAKOLICINA, Me.colUGS_UGOVORENAVPC, Me.colUGS_UGOVORENAMPC, Me.colUGS_POPUSTPOS_IZNOS, Me.colUGS_TIPPOPUSTA, Me.colUGS_ISPORUCENO, Me.colART_CARINSKATARIFA, Me.colUGS_NAPOMENA, Me.colART_ORGBROJ, Me.colVPV, Me.colMPV})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.ReadOnly = True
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
        'colUGS_ID
        '
        Me.colUGS_ID.Caption = "ID"
        Me.colUGS_ID.FieldName = "UGS_ID"
        Me.colUGS_ID.Name = "colUGS_ID"
        Me.colUGS_ID.OptionsColumn.AllowEdit = False
        Me.colUGS_ID.OptionsColumn.AllowFocus = False
        '
        'colUGS_SIFRA
        '
        Me.colUGS_SIFRA.FieldName = "UGS_SIFRA"
        Me.colUGS_SIFRA.Name = "colUGS_SIFRA"
        Me.colUGS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colUGS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colUGS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUGS_SIFRA.Visible = True
        Me.colUGS_SIFRA.VisibleIndex = 0
        Me.colUGS_SIFRA.Width = 68
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 120
        '
        'colUGS_TRAZENAKOLICINA
        '
        Me.colUGS_TRAZENAKOLICINA.AppearanceHeader.Options.UseTextOptions = True
        Me.colUGS_TRAZENAKOLICINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUGS_TRAZENAKOLICINA.DisplayFormat.FormatString = "n2"
        Me.colUGS_TRAZENAKOLICINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUGS_TRAZENAKOLICINA.FieldName = "UGS_TRAZENAKOLICINA"
        Me.colUGS_TRAZENAKOLICINA.Name = "colUGS_TRAZENAKOLICINA"
        Me.colUGS_TRAZENAKOLICINA.OptionsColumn.AllowEdit = False
        Me.colUGS_TRAZENAKOLICINA.OptionsColumn.AllowFocus = False
        Me.colUGS_TRAZENAKOLICINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUGS_TRAZENAKOLICINA.Visible = True
        Me.colUGS_TRAZENAKOLICINA.VisibleIndex = 2
        '
        'colUGS_UGOVORENAVPC
        '
        Me.colUGS_UGOVORENAVPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colUGS_UGOVORENAVPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUGS_UGOVORENAVPC.DisplayFormat.FormatString = "n2"
        Me.colUGS_UGOVORENAVPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUGS_UGOVORENAVPC.FieldName = "UGS_UGOVORENAVPC"
        Me.colUGS_UGOVORENAVPC.Name = "colUGS_UGOVORENAVPC"
        Me.colUGS_UGOVORENAVPC.OptionsColumn.AllowEdit = False
        Me.colUGS_UGOVORENAVPC.OptionsColumn.AllowFocus = False
        Me.colUGS_UGOVORENAVPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUGS_UGOVORENAVPC.Visible = True
        Me.colUGS_UGOVORENAVPC.VisibleIndex = 3
        Me.colUGS_UGOVORENAVPC.Width = 59
        '
        'colUGS_UGOVORENAMPC
        '
        Me.colUGS_UGOVORENAMPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colUGS_UGOVORENAMPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUGS_UGOVORENAMPC.DisplayFormat.FormatString = "n2"
        Me.colUGS_UGOVORENAMPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUGS_UGOVORENAMPC.FieldName = "UGS_UGOVORENAMPC"
        Me.colUGS_UGOVORENAMPC.Name = "colUGS_UGOVORENAMPC"
        Me.colUGS_UGOVORENAMPC.OptionsColumn.AllowEdit = False
        Me.colUGS_UGOVORENAMPC.OptionsColumn.AllowFocus = False
        Me.colUGS_UGOVORENAMPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUGS_UGOVORENAMPC.Visible = True
        Me.colUGS_UGOVORENAMPC.VisibleIndex = 4
        Me.colUGS_UGOVORENAMPC.Width = 59
        '
        'colUGS_POPUSTPOS_IZNOS
        '
        Me.colUGS_POPUSTPOS_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colUGS_POPUSTPOS_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUGS_POPUSTPOS_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colUGS_POPUSTPOS_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUGS_POPUSTPOS_IZNOS.FieldName = "UGS_POPUSTPOS_IZNOS"
        Me.colUGS_POPUSTPOS_IZNOS.Name = "colUGS_POPUSTPOS_IZNOS"
        Me.colUGS_POPUSTPOS_IZNOS.OptionsColumn.AllowEdit = False
        Me.colUGS_POPUSTPOS_IZNOS.OptionsColumn.AllowFocus = False
        Me.colUGS_POPUSTPOS_IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUGS_POPUSTPOS_IZNOS.Visible = True
        Me.colUGS_POPUSTPOS_IZNOS.VisibleIndex = 5
        '
        'colUGS_TIPPOPUSTA
        '
        Me.colUGS_TIPPOPUSTA.Caption = "tip popusta"
        Me.colUGS_TIPPOPUSTA.FieldName = "UGS_TIPPOPUSTA"
        Me.colUGS_TIPPOPUSTA.Name = "colUGS_TIPPOPUSTA"
        Me.colUGS_TIPPOPUSTA.OptionsColumn.AllowEdit = False
        Me.colUGS_TIPPOPUSTA.OptionsColumn.AllowFocus = False
        Me.colUGS_TIPPOPUSTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUGS_ISPORUCENO
        '
        Me.colUGS_ISPORUCENO.FieldName = "UGS_ISPORUCENO"
        Me.colUGS_ISPORUCENO.Name = "colUGS_ISPORUCENO"
        Me.colUGS_ISPORUCENO.OptionsColumn.AllowEdit = False
        Me.colUGS_ISPORUCENO.OptionsColumn.AllowFocus = False
        Me.colUGS_ISPORUCENO.OptionsColumn.ShowInCustomizationForm = False
        Me.colUGS_ISPORUCENO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_CARINSKATARIFA
        '
        Me.colART_CARINSKATARIFA.FieldName = "ART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.Name = "colART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.OptionsColumn.AllowEdit = False
        Me.colART_CARINSKATARIFA.OptionsColumn.AllowFocus = False
        Me.colART_CARINSKATARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUGS_NAPOMENA
        '
        Me.colUGS_NAPOMENA.FieldName = "UGS_NAPOMENA"
        Me.colUGS_NAPOMENA.Name = "colUGS_NAPOMENA"
        Me.colUGS_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colUGS_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colUGS_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colART_ORGBROJ
        '
        Me.colART_ORGBROJ.Caption = "orgbroj"
        Me.colART_ORGBROJ.FieldName = "ART_ORGBROJ"
        Me.colART_ORGBROJ.Name = "colART_ORGBROJ"
        Me.colART_ORGBROJ.OptionsColumn.AllowEdit = False
        Me.colART_ORGBROJ.OptionsColumn.AllowFocus = False
        Me.colART_ORGBROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colVPV
        '
        Me.colVPV.AppearanceCell.Options.UseTextOptions = True
        Me.colVPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colVPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPV.Caption = "vpv"
        Me.colVPV.DisplayFormat.FormatString = "n2"
        Me.colVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPV.FieldName = "VPV"
        Me.colVPV.Name = "colVPV"
        Me.colVPV.OptionsColumn.AllowEdit = False
        Me.colVPV.OptionsColumn.AllowFocus = False
        Me.colVPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VPV", "{0:n2}")})
        '
        'colMPV
        '
        Me.colMPV.AppearanceCell.Options.UseTextOptions = True
        Me.colMPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPV.Caption = "mpv"
        Me.colMPV.DisplayFormat.FormatString = "n2"
        Me.colMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPV.FieldName = "MPV"
        Me.colMPV.Name = "colMPV"
        Me.colMPV.OptionsColumn.AllowEdit = False
        Me.colMPV.OptionsColumn.AllowFocus = False
        Me.colMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MPV", "{0:n2}")})
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.MRUNaslov)
        Me.pnlZag.Controls.Add(Me.lbnKonto)
        Me.pnlZag.Controls.Add(Me.txtKonto)
        Me.pnlZag.Controls.Add(Me.lblKonto)
        Me.pnlZag.Controls.Add(Me.lblVrijediDo)
        Me.pnlZag.Controls.Add(Me.deDatumVrijediDo)
        Me.pnlZag.Controls.Add(Me.ceAktivno)
        Me.pnlZag.Controls.Add(Me.txtAnexUgovora)
        Me.pnlZag.Controls.Add(Me.lblAnexUgovora)
        Me.pnlZag.Controls.Add(Me.ceUkupnaVrijednost)
        Me.pnlZag.Controls.Add(Me.lblUkupnaVrijednost)
        Me.pnlZag.Controls.Add(Me.lblNaslov)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.lbnPartner)
        Me.pnlZag.Controls.Add(Me.txtPartner)
        Me.pnlZag.Controls.Add(Me.lblPartner)
        Me.pnlZag.Controls.Add(Me.lblDatum)
        Me.pnlZag.Controls.Add(Me.deDatum)
        Me.pnlZag.Controls.Add(Me.txtBroj)
        Me.pnlZag.Controls.Add(Me.lblBroj)
        Me.pnlZag.Controls.Add(Me.PictureEdit2)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Location = New System.Drawing.Point(1184, 8)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(891, 557)
        Me.pnlZag.TabIndex = 63
        Me.pnlZag.Visible = False
        '
        'MRUNaslov
        '
        Me.MRUNaslov.EnterMoveNextControl = True
        Me.MRUNaslov.Location = New System.Drawing.Point(141, 81)
        Me.MRUNaslov.MenuManager = Me.BarManager1
        Me.MRUNaslov.Name = "MRUNaslov"
        Me.MRUNaslov.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MRUNaslov.Size = New System.Drawing.Size(451, 20)
        Me.MRUNaslov.TabIndex = 8
        '
        'lbnKonto
        '
        Me.lbnKonto.Location = New System.Drawing.Point(286, 385)
        Me.lbnKonto.Name = "lbnKonto"
        Me.lbnKonto.Size = New System.Drawing.Size(42, 13)
        Me.lbnKonto.TabIndex = 58
        Me.lbnKonto.Text = "lbnKonto"
        '
        'txtKonto
        '
        Me.txtKonto.EnterMoveNextControl = True
        Me.txtKonto.Location = New System.Drawing.Point(141, 382)
        Me.txtKonto.Name = "txtKonto"
        Me.txtKonto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKonto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKonto.Properties.MaxLength = 10
        Me.txtKonto.Size = New System.Drawing.Size(139, 20)
        Me.txtKonto.TabIndex = 18
        '
        'lblKonto
        '
        Me.lblKonto.Location = New System.Drawing.Point(43, 385)
        Me.lblKonto.Name = "lblKonto"
        Me.lblKonto.Size = New System.Drawing.Size(38, 13)
        Me.lblKonto.TabIndex = 57
        Me.lblKonto.Text = "lblKonto"
        '
        'lblVrijediDo
        '
        Me.lblVrijediDo.Location = New System.Drawing.Point(43, 334)
        Me.lblVrijediDo.Name = "lblVrijediDo"
        Me.lblVrijediDo.Size = New System.Drawing.Size(52, 13)
        Me.lblVrijediDo.TabIndex = 15
        Me.lblVrijediDo.Text = "lblVrijediDo"
        '
        'deDatumVrijediDo
        '
        Me.deDatumVrijediDo.EditValue = Nothing
        Me.deDatumVrijediDo.EnterMoveNextControl = True
        Me.deDatumVrijediDo.Location = New System.Drawing.Point(141, 331)
        Me.deDatumVrijediDo.Name = "deDatumVrijediDo"
        Me.deDatumVrijediDo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumVrijediDo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumVrijediDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumVrijediDo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumVrijediDo.Properties.Mask.EditMask = ""
        Me.deDatumVrijediDo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumVrijediDo.Size = New System.Drawing.Size(139, 20)
        Me.deDatumVrijediDo.TabIndex = 16
        '
        'ceAktivno
        '
        Me.ceAktivno.EnterMoveNextControl = True
        Me.ceAktivno.Location = New System.Drawing.Point(139, 357)
        Me.ceAktivno.Name = "ceAktivno"
        Me.ceAktivno.Properties.Caption = "ceAktivno"
        Me.ceAktivno.Size = New System.Drawing.Size(453, 20)
        Me.ceAktivno.TabIndex = 17
        '
        'txtAnexUgovora
        '
        Me.txtAnexUgovora.EnterMoveNextControl = True
        Me.txtAnexUgovora.Location = New System.Drawing.Point(141, 133)
        Me.txtAnexUgovora.Name = "txtAnexUgovora"
        Me.txtAnexUgovora.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtAnexUgovora.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAnexUgovora.Properties.MaxLength = 30
        Me.txtAnexUgovora.Size = New System.Drawing.Size(139, 20)
        Me.txtAnexUgovora.TabIndex = 12
        '
        'lblAnexUgovora
        '
        Me.lblAnexUgovora.Location = New System.Drawing.Point(46, 136)
        Me.lblAnexUgovora.Name = "lblAnexUgovora"
        Me.lblAnexUgovora.Size = New System.Drawing.Size(76, 13)
        Me.lblAnexUgovora.TabIndex = 11
        Me.lblAnexUgovora.Text = "lblAnexUgovora"
        '
        'ceUkupnaVrijednost
        '
        Me.ceUkupnaVrijednost.EnterMoveNextControl = True
        Me.ceUkupnaVrijednost.Location = New System.Drawing.Point(141, 107)
        Me.ceUkupnaVrijednost.MenuManager = Me.BarManager1
        Me.ceUkupnaVrijednost.Name = "ceUkupnaVrijednost"
        Me.ceUkupnaVrijednost.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceUkupnaVrijednost.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceUkupnaVrijednost.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceUkupnaVrijednost.Properties.DisplayFormat.FormatString = "n2"
        Me.ceUkupnaVrijednost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceUkupnaVrijednost.Properties.EditFormat.FormatString = "n2"
        Me.ceUkupnaVrijednost.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceUkupnaVrijednost.Properties.Mask.EditMask = "n2"
        Me.ceUkupnaVrijednost.Properties.Precision = 2
        Me.ceUkupnaVrijednost.Size = New System.Drawing.Size(139, 20)
        Me.ceUkupnaVrijednost.TabIndex = 10
        '
        'lblUkupnaVrijednost
        '
        Me.lblUkupnaVrijednost.Location = New System.Drawing.Point(46, 110)
        Me.lblUkupnaVrijednost.Name = "lblUkupnaVrijednost"
        Me.lblUkupnaVrijednost.Size = New System.Drawing.Size(94, 13)
        Me.lblUkupnaVrijednost.TabIndex = 9
        Me.lblUkupnaVrijednost.Text = "lblUkupnaVrijednost"
        '
        'lblNaslov
        '
        Me.lblNaslov.Location = New System.Drawing.Point(46, 84)
        Me.lblNaslov.Name = "lblNaslov"
        Me.lblNaslov.Size = New System.Drawing.Size(42, 13)
        Me.lblNaslov.TabIndex = 7
        Me.lblNaslov.Text = "lblNaslov"
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Appearance.Options.UseForeColor = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(46, 162)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 13
        Me.lblNapomena.Text = "lblNapomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(141, 159)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 1000
        Me.txtNapomena.Size = New System.Drawing.Size(451, 166)
        Me.txtNapomena.TabIndex = 14
        '
        'lbnPartner
        '
        Me.lbnPartner.Location = New System.Drawing.Point(286, 58)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
        Me.lbnPartner.TabIndex = 6
        Me.lbnPartner.Text = "lbnPartner"
        '
        'txtPartner
        '
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(141, 55)
        Me.txtPartner.MenuManager = Me.BarManager1
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 13
        Me.txtPartner.Size = New System.Drawing.Size(139, 20)
        Me.txtPartner.TabIndex = 5
        '
        'lblPartner
        '
        Me.lblPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPartner.Appearance.Options.UseFont = True
        Me.lblPartner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPartner.Location = New System.Drawing.Point(46, 58)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 4
        Me.lblPartner.Text = "lblPartner"
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(355, 32)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(453, 29)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 49, 11, 0)
        Me.deDatum.Size = New System.Drawing.Size(139, 20)
        Me.deDatum.TabIndex = 3
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(141, 29)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(139, 20)
        Me.txtBroj.TabIndex = 1
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(46, 32)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit2.EditValue = resources.GetObject("PictureEdit2.EditValue")
        Me.PictureEdit2.Location = New System.Drawing.Point(819, 3)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit2.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit2.TabIndex = 56
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(780, 516)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkaziZag.TabIndex = 19
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(671, 516)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiZag.TabIndex = 18
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Horizontal = False
        Me.pnlSta.Location = New System.Drawing.Point(900, 14)
        Me.pnlSta.Name = "pnlSta"
        '
        'pnlSta.Panel1
        '
        Me.pnlSta.Panel1.MinSize = 100
        Me.pnlSta.Panel1.Text = "Panel1"
        '
        'pnlSta.Panel2
        '
        Me.pnlSta.Panel2.Controls.Add(Me.txtNapomenaSta)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNapomenaSta)
        Me.pnlSta.Panel2.Controls.Add(Me.gcVrstaPopusta)
        Me.pnlSta.Panel2.Controls.Add(Me.lblMPC)
        Me.pnlSta.Panel2.Controls.Add(Me.ceMPC)
        Me.pnlSta.Panel2.Controls.Add(Me.lblVPC)
        Me.pnlSta.Panel2.Controls.Add(Me.ceVPC)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPopustPos)
        Me.pnlSta.Panel2.Controls.Add(Me.cePopustPos)
        Me.pnlSta.Panel2.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lbnNaziv)
        Me.pnlSta.Panel2.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Panel2.Controls.Add(Me.ceKolicina)
        Me.pnlSta.Panel2.MinSize = 260
        Me.pnlSta.Panel2.Text = "Panel2"
        Me.pnlSta.Size = New System.Drawing.Size(922, 547)
        Me.pnlSta.SplitterPosition = 281
        Me.pnlSta.TabIndex = 68
        Me.pnlSta.Text = "SplitContainerControl1"
        Me.pnlSta.Visible = False
        '
        'txtNapomenaSta
        '
        Me.txtNapomenaSta.EnterMoveNextControl = True
        Me.txtNapomenaSta.Location = New System.Drawing.Point(143, 161)
        Me.txtNapomenaSta.Name = "txtNapomenaSta"
        Me.txtNapomenaSta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomenaSta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomenaSta.Properties.MaxLength = 30
        Me.txtNapomenaSta.Size = New System.Drawing.Size(142, 20)
        Me.txtNapomenaSta.TabIndex = 11
        '
        'lblNapomenaSta
        '
        Me.lblNapomenaSta.Location = New System.Drawing.Point(54, 164)
        Me.lblNapomenaSta.Name = "lblNapomenaSta"
        Me.lblNapomenaSta.Size = New System.Drawing.Size(77, 13)
        Me.lblNapomenaSta.TabIndex = 10
        Me.lblNapomenaSta.Text = "lblNapomenaSta"
        '
        'gcVrstaPopusta
        '
        Me.gcVrstaPopusta.Controls.Add(Me.rgVrstaPopusta)
        Me.gcVrstaPopusta.Location = New System.Drawing.Point(318, 84)
        Me.gcVrstaPopusta.Name = "gcVrstaPopusta"
        Me.gcVrstaPopusta.Size = New System.Drawing.Size(224, 71)
        Me.gcVrstaPopusta.TabIndex = 12
        Me.gcVrstaPopusta.TabStop = True
        Me.gcVrstaPopusta.Text = "gcVrstaPopusta"
        '
        'rgVrstaPopusta
        '
        Me.rgVrstaPopusta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgVrstaPopusta.EditValue = CType(0, Byte)
        Me.rgVrstaPopusta.EnterMoveNextControl = True
        Me.rgVrstaPopusta.Location = New System.Drawing.Point(2, 23)
        Me.rgVrstaPopusta.MenuManager = Me.BarManager1
        Me.rgVrstaPopusta.Name = "rgVrstaPopusta"
        Me.rgVrstaPopusta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrstaPopusta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrstaPopusta.Properties.Columns = 2
        Me.rgVrstaPopusta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "popustPos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "iznoS")})
        Me.rgVrstaPopusta.Size = New System.Drawing.Size(220, 46)
        Me.rgVrstaPopusta.TabIndex = 0
        '
        'lblMPC
        '
        Me.lblMPC.Location = New System.Drawing.Point(54, 112)
        Me.lblMPC.Name = "lblMPC"
        Me.lblMPC.Size = New System.Drawing.Size(31, 13)
        Me.lblMPC.TabIndex = 6
        Me.lblMPC.Text = "lblMPC"
        '
        'ceMPC
        '
        Me.ceMPC.EnterMoveNextControl = True
        Me.ceMPC.Location = New System.Drawing.Point(143, 109)
        Me.ceMPC.Name = "ceMPC"
        Me.ceMPC.Properties.Appearance.Options.UseTextOptions = True
        Me.ceMPC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceMPC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMPC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMPC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMPC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMPC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPC.Properties.EditFormat.FormatString = "n2"
        Me.ceMPC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPC.Properties.Mask.EditMask = "n2"
        Me.ceMPC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceMPC.Properties.MaxLength = 13
        Me.ceMPC.Size = New System.Drawing.Size(142, 20)
        Me.ceMPC.TabIndex = 7
        '
        'lblVPC
        '
        Me.lblVPC.Location = New System.Drawing.Point(54, 86)
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Size = New System.Drawing.Size(29, 13)
        Me.lblVPC.TabIndex = 4
        Me.lblVPC.Text = "lblVPC"
        '
        'ceVPC
        '
        Me.ceVPC.EnterMoveNextControl = True
        Me.ceVPC.Location = New System.Drawing.Point(143, 83)
        Me.ceVPC.Name = "ceVPC"
        Me.ceVPC.Properties.Appearance.Options.UseTextOptions = True
        Me.ceVPC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceVPC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVPC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVPC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVPC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVPC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPC.Properties.EditFormat.FormatString = "n2"
        Me.ceVPC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPC.Properties.Mask.EditMask = "n2"
        Me.ceVPC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceVPC.Properties.MaxLength = 13
        Me.ceVPC.Size = New System.Drawing.Size(142, 20)
        Me.ceVPC.TabIndex = 5
        '
        'lblPopustPos
        '
        Me.lblPopustPos.Location = New System.Drawing.Point(54, 138)
        Me.lblPopustPos.Name = "lblPopustPos"
        Me.lblPopustPos.Size = New System.Drawing.Size(60, 13)
        Me.lblPopustPos.TabIndex = 8
        Me.lblPopustPos.Text = "lblPopustPos"
        '
        'cePopustPos
        '
        Me.cePopustPos.EnterMoveNextControl = True
        Me.cePopustPos.Location = New System.Drawing.Point(143, 135)
        Me.cePopustPos.Name = "cePopustPos"
        Me.cePopustPos.Properties.Appearance.Options.UseTextOptions = True
        Me.cePopustPos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cePopustPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopustPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopustPos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopustPos.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopustPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPos.Properties.EditFormat.FormatString = "n2"
        Me.cePopustPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPos.Properties.Mask.EditMask = "n2"
        Me.cePopustPos.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.cePopustPos.Properties.MaxLength = 13
        Me.cePopustPos.Size = New System.Drawing.Size(142, 20)
        Me.cePopustPos.TabIndex = 9
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.DropDownControl = Me.PopupSnimiSta
        Me.btnSnimiSta.Location = New System.Drawing.Point(714, 217)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiSta.TabIndex = 13
        Me.btnSnimiSta.Text = "snimista"
        '
        'PopupSnimiSta
        '
        Me.PopupSnimiSta.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiStaZatvori)})
        Me.PopupSnimiSta.Manager = Me.BarManager1
        Me.PopupSnimiSta.Name = "PopupSnimiSta"
        '
        'lblKolicina
        '
        Me.lblKolicina.Location = New System.Drawing.Point(54, 60)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(45, 13)
        Me.lblKolicina.TabIndex = 2
        Me.lblKolicina.Text = "lblKolicina"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(143, 31)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.MaxLength = 13
        Me.txtSifra.Size = New System.Drawing.Size(142, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(54, 34)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 0
        Me.lblSifra.Text = "lblSifra"
        '
        'lbnNaziv
        '
        Me.lbnNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnNaziv.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnNaziv.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbnNaziv.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnNaziv.Appearance.Options.UseBackColor = True
        Me.lbnNaziv.Appearance.Options.UseFont = True
        Me.lbnNaziv.Appearance.Options.UseForeColor = True
        Me.lbnNaziv.Appearance.Options.UseTextOptions = True
        Me.lbnNaziv.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbnNaziv.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnNaziv.Location = New System.Drawing.Point(3, 3)
        Me.lbnNaziv.Name = "lbnNaziv"
        Me.lbnNaziv.Size = New System.Drawing.Size(918, 21)
        Me.lbnNaziv.TabIndex = 16
        Me.lbnNaziv.Text = "lbnNaziv"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(823, 217)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(90, 32)
        Me.btnOtkaziSta.TabIndex = 14
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(143, 57)
        Me.ceKolicina.Name = "ceKolicina"
        Me.ceKolicina.Properties.Appearance.Options.UseTextOptions = True
        Me.ceKolicina.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceKolicina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKolicina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicina.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.Mask.EditMask = "n2"
        Me.ceKolicina.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceKolicina.Properties.MaxLength = 13
        Me.ceKolicina.Size = New System.Drawing.Size(142, 20)
        Me.ceKolicina.TabIndex = 3
        '
        'UgovoriTenderiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(937, 574)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.SCC)
        Me.Controls.Add(Me.cboGodinaOd)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("UgovoriTenderiForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(880, 500)
        Me.Name = "UgovoriTenderiForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UgovoriTenderiForm"
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGodinaOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.MRUNaslov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumVrijediDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumVrijediDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnexUgovora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceUkupnaVrijednost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.Panel2.ResumeLayout(False)
        Me.pnlSta.Panel2.PerformLayout()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        CType(Me.txtNapomenaSta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcVrstaPopusta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcVrstaPopusta.ResumeLayout(False)
        CType(Me.rgVrstaPopusta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupSnimiSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
