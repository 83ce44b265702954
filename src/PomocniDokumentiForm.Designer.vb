Partial Class PomocniDokumentiForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PomocniDokumentiForm))
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.chkSamoNeRealizirani = New DevExpress.XtraEditors.CheckEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.btnSnimiStaZatvori = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDefaultIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProvjeraArtikala = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDodajPostojecemArtiklu = New DevExpress.XtraBars.BarButtonItem()
        Me.btnLabelePrint = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.btnUnosBezProvjereSifre = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportCSV = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisRaspodjeleLagera = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDeklaracijeExportCSV = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnSnimiSta = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupSnimiSta = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.CM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_RaspolozivostSvih = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPZ_NASLOV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPZ_OTAC_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPZ_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPZ_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.cmStavke = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_RaspolozivostArtikla = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPS_UNESENIBARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPS_KOLICINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlDole = New DevExpress.XtraEditors.PanelControl()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.ceStatus = New DevExpress.XtraEditors.CheckEdit()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaslov = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaslov = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlSta = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GCSkladista = New DevExpress.XtraGrid.GridControl()
        Me.GVSkladista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRASPOLOZIVO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStanje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUlazi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPREDRACUNI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZLAZI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPREUZETO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblCode128 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCode128 = New DevExpress.XtraEditors.TextEdit()
        Me.txtBarKod = New DevExpress.XtraEditors.TextEdit()
        Me.lblUneseniBarkod = New DevExpress.XtraEditors.LabelControl()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lbnNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel1.SuspendLayout()
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel2.SuspendLayout()
        Me.SCC.SuspendLayout()
        CType(Me.chkSamoNeRealizirani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupSnimiSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CM.SuspendLayout()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmStavke.SuspendLayout()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDole.SuspendLayout()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.ceStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaslov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.Panel2.SuspendLayout()
        Me.pnlSta.SuspendLayout()
        CType(Me.GCSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSkladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCode128.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBarKod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SCC
        '
        Me.SCC.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(0, 0)
        Me.SCC.Name = "SCC"
        Me.SCC.Padding = New System.Windows.Forms.Padding(2)
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.chkSamoNeRealizirani)
        Me.SCC.Panel1.Controls.Add(Me.GroupControl2)
        Me.SCC.Panel1.Controls.Add(Me.btnNovoZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.GCZag)
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.GCSta)
        Me.SCC.Panel2.Controls.Add(Me.pnlDole)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.Size = New System.Drawing.Size(822, 567)
        Me.SCC.SplitterPosition = 213
        Me.SCC.TabIndex = 4
        Me.SCC.Text = "SplitContainerControl1"
        '
        'chkSamoNeRealizirani
        '
        Me.chkSamoNeRealizirani.EditValue = True
        Me.chkSamoNeRealizirani.EnterMoveNextControl = True
        Me.chkSamoNeRealizirani.Location = New System.Drawing.Point(208, 23)
        Me.chkSamoNeRealizirani.MenuManager = Me.BarManager1
        Me.chkSamoNeRealizirani.Name = "chkSamoNeRealizirani"
        Me.chkSamoNeRealizirani.Properties.Caption = "chkSamoNeRealizirani"
        Me.chkSamoNeRealizirani.Size = New System.Drawing.Size(162, 20)
        Me.chkSamoNeRealizirani.TabIndex = 16
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.imlDoc
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSnimiStaZatvori, Me.btnSnimiIzgled, Me.btnDefaultIzgled, Me.btnProvjeraArtikala, Me.btnDodajPostojecemArtiklu, Me.btnLabelePrint, Me.BarCheckItem1, Me.btnUnosBezProvjereSifre, Me.btnImportCSV, Me.btnServisRaspodjeleLagera, Me.btnDeklaracijeExportCSV, Me.btnImportExcel})
        Me.BarManager1.MaxItemId = 12
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(940, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 574)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(940, 0)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(940, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 574)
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
        Me.imlDoc.Images.SetKeyName(8, "action_check.gif")
        '
        'btnSnimiStaZatvori
        '
        Me.btnSnimiStaZatvori.Caption = "btnSnimiStaZatvori"
        Me.btnSnimiStaZatvori.Id = 0
        Me.btnSnimiStaZatvori.Name = "btnSnimiStaZatvori"
        '
        'btnSnimiIzgled
        '
        Me.btnSnimiIzgled.Caption = "btnSnimiIzgled"
        Me.btnSnimiIzgled.Id = 1
        Me.btnSnimiIzgled.ImageOptions.Image = CType(resources.GetObject("btnSnimiIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSnimiIzgled.Name = "btnSnimiIzgled"
        '
        'btnDefaultIzgled
        '
        Me.btnDefaultIzgled.Caption = "btnDefaultIzgled"
        Me.btnDefaultIzgled.Id = 2
        Me.btnDefaultIzgled.ImageOptions.Image = CType(resources.GetObject("btnDefaultIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDefaultIzgled.Name = "btnDefaultIzgled"
        '
        'btnProvjeraArtikala
        '
        Me.btnProvjeraArtikala.Caption = "btnProvjeraArtikala"
        Me.btnProvjeraArtikala.Id = 3
        Me.btnProvjeraArtikala.ImageOptions.Image = CType(resources.GetObject("btnProvjeraArtikala.ImageOptions.Image"), System.Drawing.Image)
        Me.btnProvjeraArtikala.Name = "btnProvjeraArtikala"
        '
        'btnDodajPostojecemArtiklu
        '
        Me.btnDodajPostojecemArtiklu.Caption = "btnDodajPostojecemArtiklu"
        Me.btnDodajPostojecemArtiklu.Id = 4
        Me.btnDodajPostojecemArtiklu.ImageOptions.Image = CType(resources.GetObject("btnDodajPostojecemArtiklu.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDodajPostojecemArtiklu.Name = "btnDodajPostojecemArtiklu"
        '
        'btnLabelePrint
        '
        Me.btnLabelePrint.Caption = "btnLabelePrint"
        Me.btnLabelePrint.Id = 5
        Me.btnLabelePrint.ImageOptions.Image = CType(resources.GetObject("btnLabelePrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLabelePrint.Name = "btnLabelePrint"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "BarCheckItem1"
        Me.BarCheckItem1.Id = 6
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'btnUnosBezProvjereSifre
        '
        Me.btnUnosBezProvjereSifre.Caption = "btnUnosBezProvjereSifre"
        Me.btnUnosBezProvjereSifre.Id = 7
        Me.btnUnosBezProvjereSifre.Name = "btnUnosBezProvjereSifre"
        '
        'btnImportCSV
        '
        Me.btnImportCSV.Caption = "Import CSV"
        Me.btnImportCSV.Id = 8
        Me.btnImportCSV.ImageOptions.Image = CType(resources.GetObject("btnImportCSV.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportCSV.Name = "btnImportCSV"
        '
        'btnServisRaspodjeleLagera
        '
        Me.btnServisRaspodjeleLagera.Caption = "btnServisRaspodjeleLagera"
        Me.btnServisRaspodjeleLagera.Id = 9
        Me.btnServisRaspodjeleLagera.ImageOptions.Image = CType(resources.GetObject("btnServisRaspodjeleLagera.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisRaspodjeleLagera.Name = "btnServisRaspodjeleLagera"
        '
        'btnDeklaracijeExportCSV
        '
        Me.btnDeklaracijeExportCSV.Caption = "btnDeklaracijeExportSCV"
        Me.btnDeklaracijeExportCSV.Id = 10
        Me.btnDeklaracijeExportCSV.Name = "btnDeklaracijeExportCSV"
        '
        'btnImportExcel
        '
        Me.btnImportExcel.Caption = "Import Excel"
        Me.btnImportExcel.Id = 11
        Me.btnImportExcel.ImageOptions.Image = CType(resources.GetObject("btnImportExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportExcel.Name = "btnImportExcel"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(227, 6)
        Me.btnServisi.Name = "btnServisi"
        Me.BarManager1.SetPopupContextMenu(Me.btnServisi, Me.PopupServisi)
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 11
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDefaultIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnProvjeraArtikala, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDodajPostojecemArtiklu), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisRaspodjeleLagera), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUnosBezProvjereSifre), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportCSV, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportExcel)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.DropDownControl = Me.PopupSnimiSta
        Me.btnSnimiSta.Location = New System.Drawing.Point(714, 274)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.BarManager1.SetPopupContextMenu(Me.btnSnimiSta, Me.PopupSnimiSta)
        Me.btnSnimiSta.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiSta.TabIndex = 7
        Me.btnSnimiSta.Text = "snimista"
        '
        'PopupSnimiSta
        '
        Me.PopupSnimiSta.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiStaZatvori)})
        Me.PopupSnimiSta.Manager = Me.BarManager1
        Me.PopupSnimiSta.Name = "PopupSnimiSta"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboGodina)
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(193, 50)
        Me.GroupControl2.TabIndex = 15
        Me.GroupControl2.Text = "GroupControl2"
        '
        'cboGodina
        '
        Me.cboGodina.Location = New System.Drawing.Point(9, 24)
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
        Me.cboGodina.TabIndex = 2
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(596, 10)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 13
        Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(706, 10)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 14
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZag.ContextMenuStrip = Me.CM
        Me.GCZag.Location = New System.Drawing.Point(0, 54)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(816, 159)
        Me.GCZag.TabIndex = 3
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'CM
        '
        Me.CM.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.CM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_RaspolozivostSvih})
        Me.CM.Name = "CM"
        Me.CM.Size = New System.Drawing.Size(195, 30)
        '
        'cm_RaspolozivostSvih
        '
        Me.cm_RaspolozivostSvih.Image = CType(resources.GetObject("cm_RaspolozivostSvih.Image"), System.Drawing.Image)
        Me.cm_RaspolozivostSvih.Name = "cm_RaspolozivostSvih"
        Me.cm_RaspolozivostSvih.Size = New System.Drawing.Size(194, 26)
        Me.cm_RaspolozivostSvih.Text = "cm_RaspolozivostSvih"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPZ_ID, Me.colPZ_DOK, Me.colPZ_DATDOK, Me.colPZ_NASLOV, Me.colPZ_PARTNER, Me.colPZ_OTAC_ID, Me.colPARTNERNAZIV, Me.colPZ_NAPOMENA, Me.colPZ_STATUS})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_SKLADISTE", Nothing, "", 0)})
        Me.GVZag.IndicatorWidth = 30
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsBehavior.Editable = False
        Me.GVZag.OptionsBehavior.ReadOnly = True
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowGroupPanel = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPZ_DOK, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPZ_ID
        '
        Me.colPZ_ID.Caption = "ID"
        Me.colPZ_ID.FieldName = "PZ_ID"
        Me.colPZ_ID.Name = "colPZ_ID"
        Me.colPZ_ID.OptionsColumn.AllowEdit = False
        Me.colPZ_ID.OptionsColumn.AllowFocus = False
        Me.colPZ_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPZ_DOK
        '
        Me.colPZ_DOK.FieldName = "PZ_DOK"
        Me.colPZ_DOK.Name = "colPZ_DOK"
        Me.colPZ_DOK.OptionsColumn.AllowEdit = False
        Me.colPZ_DOK.OptionsColumn.AllowFocus = False
        Me.colPZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPZ_DOK.Visible = True
        Me.colPZ_DOK.VisibleIndex = 0
        Me.colPZ_DOK.Width = 164
        '
        'colPZ_DATDOK
        '
        Me.colPZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colPZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colPZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colPZ_DATDOK.FieldName = "PZ_DATDOK"
        Me.colPZ_DATDOK.Name = "colPZ_DATDOK"
        Me.colPZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colPZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colPZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colPZ_DATDOK.Visible = True
        Me.colPZ_DATDOK.VisibleIndex = 1
        Me.colPZ_DATDOK.Width = 120
        '
        'colPZ_NASLOV
        '
        Me.colPZ_NASLOV.FieldName = "PZ_NASLOV"
        Me.colPZ_NASLOV.Name = "colPZ_NASLOV"
        Me.colPZ_NASLOV.OptionsColumn.AllowEdit = False
        Me.colPZ_NASLOV.OptionsColumn.AllowFocus = False
        Me.colPZ_NASLOV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPZ_NASLOV.Visible = True
        Me.colPZ_NASLOV.VisibleIndex = 2
        Me.colPZ_NASLOV.Width = 300
        '
        'colPZ_PARTNER
        '
        Me.colPZ_PARTNER.DisplayFormat.FormatString = "n2"
        Me.colPZ_PARTNER.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPZ_PARTNER.FieldName = "PZ_PARTNER"
        Me.colPZ_PARTNER.Name = "colPZ_PARTNER"
        Me.colPZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colPZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colPZ_PARTNER.OptionsColumn.ShowInCustomizationForm = False
        Me.colPZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPZ_PARTNER.Visible = True
        Me.colPZ_PARTNER.VisibleIndex = 3
        Me.colPZ_PARTNER.Width = 211
        '
        'colPZ_OTAC_ID
        '
        Me.colPZ_OTAC_ID.FieldName = "PZ_OTAC_ID"
        Me.colPZ_OTAC_ID.Name = "colPZ_OTAC_ID"
        Me.colPZ_OTAC_ID.OptionsColumn.AllowEdit = False
        Me.colPZ_OTAC_ID.OptionsColumn.AllowFocus = False
        Me.colPZ_OTAC_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colPZ_OTAC_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPARTNERNAZIV
        '
        Me.colPARTNERNAZIV.FieldName = "PARTNERNAZIV"
        Me.colPARTNERNAZIV.Name = "colPARTNERNAZIV"
        Me.colPARTNERNAZIV.OptionsColumn.AllowEdit = False
        Me.colPARTNERNAZIV.OptionsColumn.AllowFocus = False
        Me.colPARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPZ_NAPOMENA
        '
        Me.colPZ_NAPOMENA.FieldName = "PZ_NAPOMENA"
        Me.colPZ_NAPOMENA.Name = "colPZ_NAPOMENA"
        Me.colPZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colPZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colPZ_NAPOMENA.OptionsColumn.ShowInCustomizationForm = False
        Me.colPZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPZ_STATUS
        '
        Me.colPZ_STATUS.FieldName = "PZ_STATUS"
        Me.colPZ_STATUS.Name = "colPZ_STATUS"
        Me.colPZ_STATUS.OptionsColumn.AllowEdit = False
        Me.colPZ_STATUS.OptionsColumn.AllowFocus = False
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        '
        'GCSta
        '
        Me.GCSta.ContextMenuStrip = Me.cmStavke
        Me.GCSta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(814, 294)
        Me.GCSta.TabIndex = 5
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'cmStavke
        '
        Me.cmStavke.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cmStavke.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_RaspolozivostArtikla})
        Me.cmStavke.Name = "cmStavke"
        Me.cmStavke.Size = New System.Drawing.Size(207, 30)
        '
        'cm_RaspolozivostArtikla
        '
        Me.cm_RaspolozivostArtikla.Image = CType(resources.GetObject("cm_RaspolozivostArtikla.Image"), System.Drawing.Image)
        Me.cm_RaspolozivostArtikla.Name = "cm_RaspolozivostArtikla"
        Me.cm_RaspolozivostArtikla.Size = New System.Drawing.Size(206, 26)
        Me.cm_RaspolozivostArtikla.Text = "cm_RaspolozivostArtikla"
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPS_ID, Me.colPS_SIFRA, Me.colPS_UNESENIBARKOD, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colPS_KOLICINA})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.IndicatorWidth = 30
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsBehavior.ReadOnly = True
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsMenu.EnableFooterMenu = False
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colPS_ID
        '
        Me.colPS_ID.Caption = "ID"
        Me.colPS_ID.FieldName = "PS_ID"
        Me.colPS_ID.Name = "colPS_ID"
        Me.colPS_ID.OptionsColumn.AllowEdit = False
        Me.colPS_ID.OptionsColumn.AllowFocus = False
        Me.colPS_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPS_SIFRA
        '
        Me.colPS_SIFRA.Caption = "SIFRA"
        Me.colPS_SIFRA.FieldName = "PS_SIFRA"
        Me.colPS_SIFRA.Name = "colPS_SIFRA"
        Me.colPS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colPS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colPS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPS_SIFRA.Visible = True
        Me.colPS_SIFRA.VisibleIndex = 0
        Me.colPS_SIFRA.Width = 90
        '
        'colPS_UNESENIBARKOD
        '
        Me.colPS_UNESENIBARKOD.FieldName = "PS_UNESENIBARKOD"
        Me.colPS_UNESENIBARKOD.Name = "colPS_UNESENIBARKOD"
        Me.colPS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.colPS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        Me.colPS_UNESENIBARKOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPS_UNESENIBARKOD.Visible = True
        Me.colPS_UNESENIBARKOD.VisibleIndex = 1
        Me.colPS_UNESENIBARKOD.Width = 100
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
        Me.colART_NAZIV.Width = 364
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
        Me.colART_JM.VisibleIndex = 3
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
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPS_KOLICINA
        '
        Me.colPS_KOLICINA.AppearanceHeader.Options.UseTextOptions = True
        Me.colPS_KOLICINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPS_KOLICINA.DisplayFormat.FormatString = "n2"
        Me.colPS_KOLICINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPS_KOLICINA.FieldName = "PS_KOLICINA"
        Me.colPS_KOLICINA.Name = "colPS_KOLICINA"
        Me.colPS_KOLICINA.OptionsColumn.AllowEdit = False
        Me.colPS_KOLICINA.OptionsColumn.AllowFocus = False
        Me.colPS_KOLICINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPS_KOLICINA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PS_KOLICINA", "{0:n2}")})
        Me.colPS_KOLICINA.Visible = True
        Me.colPS_KOLICINA.VisibleIndex = 4
        Me.colPS_KOLICINA.Width = 120
        '
        'pnlDole
        '
        Me.pnlDole.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlDole.Controls.Add(Me.btnPrint)
        Me.pnlDole.Controls.Add(Me.btnServisi)
        Me.pnlDole.Controls.Add(Me.btnIzlaz)
        Me.pnlDole.Controls.Add(Me.btnNovaStavka)
        Me.pnlDole.Controls.Add(Me.btnIzmjeniStavku)
        Me.pnlDole.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlDole.Location = New System.Drawing.Point(0, 294)
        Me.pnlDole.Name = "pnlDole"
        Me.pnlDole.Size = New System.Drawing.Size(814, 42)
        Me.pnlDole.TabIndex = 4
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(118, 6)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnLabelePrint), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDeklaracijeExportCSV)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(9, 6)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(595, 6)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 8
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(704, 6)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 7
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.ceStatus)
        Me.pnlZag.Controls.Add(Me.lbnObrJed)
        Me.pnlZag.Controls.Add(Me.txtObrJed)
        Me.pnlZag.Controls.Add(Me.lblObrJed)
        Me.pnlZag.Controls.Add(Me.lbnPartner)
        Me.pnlZag.Controls.Add(Me.txtPartner)
        Me.pnlZag.Controls.Add(Me.lblPartner)
        Me.pnlZag.Controls.Add(Me.txtNaslov)
        Me.pnlZag.Controls.Add(Me.lblNaslov)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.lblBroj)
        Me.pnlZag.Controls.Add(Me.txtBroj)
        Me.pnlZag.Controls.Add(Me.deDatum)
        Me.pnlZag.Controls.Add(Me.lblDatum)
        Me.pnlZag.Controls.Add(Me.PictureEdit1)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Location = New System.Drawing.Point(828, 8)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(891, 557)
        Me.pnlZag.TabIndex = 63
        Me.pnlZag.Visible = False
        '
        'ceStatus
        '
        Me.ceStatus.EnterMoveNextControl = True
        Me.ceStatus.Location = New System.Drawing.Point(181, 246)
        Me.ceStatus.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ceStatus.Name = "ceStatus"
        Me.ceStatus.Properties.Caption = "ceStatus"
        Me.ceStatus.Size = New System.Drawing.Size(354, 20)
        Me.ceStatus.TabIndex = 14
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(328, 223)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 13
        Me.lbnObrJed.Text = "lbnObrJed"
        Me.lbnObrJed.Visible = False
        '
        'txtObrJed
        '
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(183, 220)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(139, 20)
        Me.txtObrJed.TabIndex = 12
        Me.txtObrJed.Visible = False
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(54, 223)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 11
        Me.lblObrJed.Text = "lblObrJed"
        Me.lblObrJed.Visible = False
        '
        'lbnPartner
        '
        Me.lbnPartner.Location = New System.Drawing.Point(329, 102)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
        Me.lbnPartner.TabIndex = 6
        Me.lbnPartner.Text = "lbnPartner"
        '
        'txtPartner
        '
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(183, 99)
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
        Me.lblPartner.Location = New System.Drawing.Point(54, 102)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 4
        Me.lblPartner.Text = "lblPartner"
        '
        'txtNaslov
        '
        Me.txtNaslov.EnterMoveNextControl = True
        Me.txtNaslov.Location = New System.Drawing.Point(183, 125)
        Me.txtNaslov.Name = "txtNaslov"
        Me.txtNaslov.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaslov.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaslov.Properties.MaxLength = 30
        Me.txtNaslov.Size = New System.Drawing.Size(276, 20)
        Me.txtNaslov.TabIndex = 8
        '
        'lblNaslov
        '
        Me.lblNaslov.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNaslov.Appearance.Options.UseFont = True
        Me.lblNaslov.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNaslov.Location = New System.Drawing.Point(54, 128)
        Me.lblNaslov.Name = "lblNaslov"
        Me.lblNaslov.Size = New System.Drawing.Size(42, 13)
        Me.lblNaslov.TabIndex = 7
        Me.lblNaslov.Text = "lblNaslov"
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(183, 151)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 100
        Me.txtNapomena.Size = New System.Drawing.Size(639, 63)
        Me.txtNapomena.TabIndex = 10
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Appearance.Options.UseForeColor = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(54, 154)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 9
        Me.lblNapomena.Text = "lblNapomena"
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(54, 50)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(183, 47)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(139, 20)
        Me.txtBroj.TabIndex = 1
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(183, 73)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 12, 12, 0)
        Me.deDatum.Size = New System.Drawing.Size(139, 20)
        Me.deDatum.TabIndex = 3
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(54, 76)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(819, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 56
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(780, 516)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkaziZag.TabIndex = 16
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(671, 516)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiZag.TabIndex = 15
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
        Me.pnlSta.Panel2.Controls.Add(Me.GCSkladista)
        Me.pnlSta.Panel2.Controls.Add(Me.lblCode128)
        Me.pnlSta.Panel2.Controls.Add(Me.txtCode128)
        Me.pnlSta.Panel2.Controls.Add(Me.txtBarKod)
        Me.pnlSta.Panel2.Controls.Add(Me.lblUneseniBarkod)
        Me.pnlSta.Panel2.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lbnNaziv)
        Me.pnlSta.Panel2.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Panel2.Controls.Add(Me.ceKolicina)
        Me.pnlSta.Panel2.MinSize = 300
        Me.pnlSta.Panel2.Text = "Panel2"
        Me.pnlSta.Size = New System.Drawing.Size(922, 547)
        Me.pnlSta.SplitterPosition = 228
        Me.pnlSta.TabIndex = 64
        Me.pnlSta.Text = "SplitContainerControl1"
        Me.pnlSta.Visible = False
        '
        'GCSkladista
        '
        Me.GCSkladista.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSkladista.Location = New System.Drawing.Point(362, 37)
        Me.GCSkladista.MainView = Me.GVSkladista
        Me.GCSkladista.MenuManager = Me.BarManager1
        Me.GCSkladista.Name = "GCSkladista"
        Me.GCSkladista.Size = New System.Drawing.Size(551, 187)
        Me.GCSkladista.TabIndex = 19
        Me.GCSkladista.TabStop = False
        Me.GCSkladista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSkladista})
        '
        'GVSkladista
        '
        Me.GVSkladista.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKLADISTE, Me.colRASPOLOZIVO, Me.colStanje, Me.colUlazi, Me.colPREDRACUNI, Me.colIZLAZI, Me.colPREUZETO})
        Me.GVSkladista.GridControl = Me.GCSkladista
        Me.GVSkladista.Name = "GVSkladista"
        Me.GVSkladista.OptionsBehavior.ReadOnly = True
        Me.GVSkladista.OptionsFilter.AllowFilterEditor = False
        Me.GVSkladista.OptionsNavigation.UseTabKey = False
        Me.GVSkladista.OptionsView.ShowGroupPanel = False
        Me.GVSkladista.OptionsView.ShowIndicator = False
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
        Me.colSKLADISTE.VisibleIndex = 0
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
        Me.colRASPOLOZIVO.VisibleIndex = 1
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
        'colPREUZETO
        '
        Me.colPREUZETO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPREUZETO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPREUZETO.Caption = "PREUZETO"
        Me.colPREUZETO.DisplayFormat.FormatString = "n2"
        Me.colPREUZETO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPREUZETO.FieldName = "PREUZETO"
        Me.colPREUZETO.Name = "colPREUZETO"
        Me.colPREUZETO.OptionsColumn.AllowEdit = False
        Me.colPREUZETO.OptionsColumn.AllowFocus = False
        Me.colPREUZETO.OptionsColumn.AllowMove = False
        Me.colPREUZETO.OptionsColumn.AllowSize = False
        '
        'lblCode128
        '
        Me.lblCode128.Location = New System.Drawing.Point(30, 141)
        Me.lblCode128.Name = "lblCode128"
        Me.lblCode128.Size = New System.Drawing.Size(43, 13)
        Me.lblCode128.TabIndex = 18
        Me.lblCode128.Text = "Code128"
        Me.lblCode128.Visible = False
        '
        'txtCode128
        '
        Me.txtCode128.EnterMoveNextControl = True
        Me.txtCode128.Location = New System.Drawing.Point(112, 138)
        Me.txtCode128.Name = "txtCode128"
        Me.txtCode128.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtCode128.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCode128.Properties.MaxLength = 100
        Me.txtCode128.Size = New System.Drawing.Size(244, 20)
        Me.txtCode128.TabIndex = 6
        Me.txtCode128.TabStop = False
        Me.txtCode128.Visible = False
        '
        'txtBarKod
        '
        Me.txtBarKod.EnterMoveNextControl = True
        Me.txtBarKod.Location = New System.Drawing.Point(112, 86)
        Me.txtBarKod.Name = "txtBarKod"
        Me.txtBarKod.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBarKod.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBarKod.Properties.MaxLength = 13
        Me.txtBarKod.Size = New System.Drawing.Size(141, 20)
        Me.txtBarKod.TabIndex = 3
        Me.txtBarKod.TabStop = False
        '
        'lblUneseniBarkod
        '
        Me.lblUneseniBarkod.Location = New System.Drawing.Point(30, 89)
        Me.lblUneseniBarkod.Name = "lblUneseniBarkod"
        Me.lblUneseniBarkod.Size = New System.Drawing.Size(44, 13)
        Me.lblUneseniBarkod.TabIndex = 2
        Me.lblUneseniBarkod.Text = "lblBarKod"
        '
        'lblKolicina
        '
        Me.lblKolicina.Location = New System.Drawing.Point(30, 115)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(45, 13)
        Me.lblKolicina.TabIndex = 4
        Me.lblKolicina.Text = "lblKolicina"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(112, 60)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.MaxLength = 13
        Me.txtSifra.Size = New System.Drawing.Size(141, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(30, 63)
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
        Me.lbnNaziv.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnNaziv.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnNaziv.Appearance.Options.UseBackColor = True
        Me.lbnNaziv.Appearance.Options.UseFont = True
        Me.lbnNaziv.Appearance.Options.UseForeColor = True
        Me.lbnNaziv.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnNaziv.Location = New System.Drawing.Point(3, 10)
        Me.lbnNaziv.Name = "lbnNaziv"
        Me.lbnNaziv.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.lbnNaziv.Size = New System.Drawing.Size(918, 21)
        Me.lbnNaziv.TabIndex = 16
        Me.lbnNaziv.Text = "lbnNaziv"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(823, 274)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(90, 32)
        Me.btnOtkaziSta.TabIndex = 8
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(112, 112)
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
        Me.ceKolicina.Size = New System.Drawing.Size(141, 20)
        Me.ceKolicina.TabIndex = 5
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Company Ltd."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCSta
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'PomocniDokumentiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(940, 574)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.SCC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("PomocniDokumentiForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 524)
        Me.Name = "PomocniDokumentiForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PomocniDokumentiForm"
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.chkSamoNeRealizirani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupSnimiSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CM.ResumeLayout(False)
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmStavke.ResumeLayout(False)
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDole.ResumeLayout(False)
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.ceStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaslov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.Panel2.ResumeLayout(False)
        Me.pnlSta.Panel2.PerformLayout()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        CType(Me.GCSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSkladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCode128.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBarKod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
