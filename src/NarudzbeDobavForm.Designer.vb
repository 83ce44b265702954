Partial Class NarudzbeDobavForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NarudzbeDobavForm))
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_view = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_newTemp = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Email = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_EmailSaListom = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_PrikazMaksimuma = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.REP_ImageCombo1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJEDNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VALUTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_REAL_UGOVORID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NARUDZBA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OTAC_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_SMJENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipPartnera = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POS_UDIOZAVODA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_FC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ZAVISNI_NIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_UNESENIBARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_DODATNIOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ORGBROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxKolStavke = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnPrintSaOpisom = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintSamoOpis = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintSamoOpis2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintKaoPrimka = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintKaoPrimkaSaOpisom = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintZbirno = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintReklamacija = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintZapremina = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintNarudzbaPaketno = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintStandard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintOrgBroj = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintStandardNaruceno = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUgovoriTemplate = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVratiDefaultIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiStaZatvori = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNovaStavkaWizard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAutoNarudzbe = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPotvrdaKolicina = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUnosKaoPrimka = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIzPomocnih = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNaruzbaDoMax = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNovoZagWizard = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDonesiNC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPonistiKolicine = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPonistiNC = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKontrolaKolicina = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportXLSX = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOdUgovora = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBrisiMultiple = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIzRadnihNaloga = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.lblUpozorenje = New DevExpress.XtraEditors.LabelControl()
        Me.cboStatusIsporuke = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblStatusIsporuke = New DevExpress.XtraEditors.LabelControl()
        Me.lblVezaNarKupca = New DevExpress.XtraEditors.LabelControl()
        Me.txtVezaNarKupca = New DevExpress.XtraEditors.TextEdit()
        Me.GLETenderi = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUgovorDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblTender = New DevExpress.XtraEditors.LabelControl()
        Me.lblOrderNo = New DevExpress.XtraEditors.LabelControl()
        Me.txtOrderNo = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpValuta = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblValuta = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpSkladista = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl()
        Me.lblOrderDate = New DevExpress.XtraEditors.LabelControl()
        Me.deOrderDate = New DevExpress.XtraEditors.DateEdit()
        Me.lbnDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.txtDobavljac = New DevExpress.XtraEditors.TextEdit()
        Me.lblDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.PopupSnimiSta = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.pnlSta = New DevExpress.XtraEditors.SplitContainerControl()
        Me.lblNacinNC = New DevExpress.XtraEditors.LabelControl()
        Me.lblUpozorenjeArtikla = New DevExpress.XtraEditors.LabelControl()
        Me.lblReklamirano = New DevExpress.XtraEditors.LabelControl()
        Me.ceReklamirano = New DevExpress.XtraEditors.CalcEdit()
        Me.GCBar = New DevExpress.XtraGrid.GridControl()
        Me.GVBarKodovi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colART_BARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_BARKODOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblPrebaciUnos = New DevExpress.XtraEditors.LabelControl()
        Me.lblKursValuta = New DevExpress.XtraEditors.LabelControl()
        Me.ceKursValuta = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPotvrdjeno = New DevExpress.XtraEditors.LabelControl()
        Me.cePotvrdjeno = New DevExpress.XtraEditors.CalcEdit()
        Me.lblIznosKM = New DevExpress.XtraEditors.LabelControl()
        Me.ceIznosKM = New DevExpress.XtraEditors.CalcEdit()
        Me.lblDodatniOpis = New DevExpress.XtraEditors.LabelControl()
        Me.txtDodatniOpis = New DevExpress.XtraEditors.MemoEdit()
        Me.chkKolicina = New DevExpress.XtraEditors.CheckEdit()
        Me.ceCijenaValuta = New DevExpress.XtraEditors.CalcEdit()
        Me.btnSnimiSta = New DevExpress.XtraEditors.DropDownButton()
        Me.lblCijenaValuta = New DevExpress.XtraEditors.LabelControl()
        Me.lblIznosValuta = New DevExpress.XtraEditors.LabelControl()
        Me.lblCijenaKM = New DevExpress.XtraEditors.LabelControl()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.ceIznosValuta = New DevExpress.XtraEditors.CalcEdit()
        Me.ceCijenaKM = New DevExpress.XtraEditors.CalcEdit()
        Me.PopupNovaStavka = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnNovaStavka = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupNovoZaglavlje = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.DropDownButton()
        Me.ProgresStanjaCjen = New DevExpress.XtraWaitForm.ProgressPanel()
        CType(Me.GroupControl2, ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboGodina.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC.Panel1, ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel1.SuspendLayout()
        CType(Me.SCC.Panel2, ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel2.SuspendLayout()
        Me.SCC.SuspendLayout()
        CType(Me.GCZag, ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GVZag, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REP_ImageCombo1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.txtObrJed.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatusIsporuke.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVezaNarKupca.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLETenderi.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrderNo.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpValuta.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpSkladista.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOrderDate.Properties.CalendarTimeProperties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOrderDate.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDobavljac.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupSnimiSta, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel2, ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.Panel2.SuspendLayout()
        Me.pnlSta.SuspendLayout()
        CType(Me.ceReklamirano.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCBar, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVBarKodovi, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKursValuta.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePotvrdjeno.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosKM.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDodatniOpis.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKolicina.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijenaValuta.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosValuta.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijenaKM.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupNovaStavka, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupNovoZaglavlje, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboGodina)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(193, 54)
        Me.GroupControl2.TabIndex = 16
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
        Me.cboGodina.TabIndex = 3
        '
        'SCC
        '
        Me.SCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(3, 63)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.GCZag)
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.GCSta)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.Size = New System.Drawing.Size(1002, 504)
        Me.SCC.SplitterPosition = 203
        Me.SCC.TabIndex = 53
        Me.SCC.Text = "SplitContainerControl1"
        '
        'GCZag
        '
        Me.GCZag.ContextMenuStrip = Me.cm
        Me.GCZag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCZag.Location = New System.Drawing.Point(0, 0)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.REP_ImageCombo1})
        Me.GCZag.Size = New System.Drawing.Size(1002, 203)
        Me.GCZag.TabIndex = 1
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm
        '
        Me.cm.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripMenuItem1, Me.cm_new, Me.cm_newTemp, Me.cm_brisi, Me.ToolStripMenuItem2, Me.cm_Email, Me.cm_EmailSaListom, Me.cm_PrikazMaksimuma})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(198, 198)
        '
        'cm_view
        '
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(197, 26)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(194, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(197, 26)
        Me.cm_new.Text = "cm_new"
        '
        'cm_newTemp
        '
        Me.cm_newTemp.Image = CType(resources.GetObject("cm_newTemp.Image"), System.Drawing.Image)
        Me.cm_newTemp.Name = "cm_newTemp"
        Me.cm_newTemp.Size = New System.Drawing.Size(197, 26)
        Me.cm_newTemp.Text = "cm_newTemp"
        '
        'cm_brisi
        '
        Me.cm_brisi.Image = CType(resources.GetObject("cm_brisi.Image"), System.Drawing.Image)
        Me.cm_brisi.Name = "cm_brisi"
        Me.cm_brisi.Size = New System.Drawing.Size(197, 26)
        Me.cm_brisi.Text = "cm_brisi"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(194, 6)
        '
        'cm_Email
        '
        Me.cm_Email.Image = CType(resources.GetObject("cm_Email.Image"), System.Drawing.Image)
        Me.cm_Email.Name = "cm_Email"
        Me.cm_Email.Size = New System.Drawing.Size(197, 26)
        Me.cm_Email.Text = "cm_Email"
        '
        'cm_EmailSaListom
        '
        Me.cm_EmailSaListom.Image = CType(resources.GetObject("cm_EmailSaListom.Image"), System.Drawing.Image)
        Me.cm_EmailSaListom.Name = "cm_EmailSaListom"
        Me.cm_EmailSaListom.Size = New System.Drawing.Size(197, 26)
        Me.cm_EmailSaListom.Text = "cm_EmailSaListom"
        '
        'cm_PrikazMaksimuma
        '
        Me.cm_PrikazMaksimuma.Image = CType(resources.GetObject("cm_PrikazMaksimuma.Image"), System.Drawing.Image)
        Me.cm_PrikazMaksimuma.Name = "cm_PrikazMaksimuma"
        Me.cm_PrikazMaksimuma.Size = New System.Drawing.Size(197, 26)
        Me.cm_PrikazMaksimuma.Text = "cm_PrikazMaksimuma"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colDOCFLAG, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PARTNER, Me.colPARTNERNAZIV, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_VD, Me.colRMZ_KNJIZENO, Me.colRMZ_DDC, Me.colRMZ_SKLADISTE, Me.colRMZ_VALUTA, Me.colRMZ_DOKPRATECI, Me.colRMZ_DATDOKPRATECI, Me.colRMZ_REAL_UGOVORID, Me.colRMZ_NARUDZBA, Me.colRMZ_OTAC_ID, Me.colRMZ_POS_SMJENA, Me.colRMZ_NAPOMENA, Me.colRMZ_ISPORUKA_STATUS, Me.colTipPartnera})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.IndicatorWidth = 30
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsFilter.AllowFilterEditor = False
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsSelection.MultiSelect = True
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowGroupPanel = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DATDOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DOK, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "ID"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.Width = 30
        '
        'colDOCFLAG
        '
        Me.colDOCFLAG.ColumnEdit = Me.REP_ImageCombo1
        Me.colDOCFLAG.FieldName = "DOCFLAG"
        Me.colDOCFLAG.Name = "colDOCFLAG"
        Me.colDOCFLAG.OptionsColumn.AllowEdit = False
        Me.colDOCFLAG.OptionsColumn.AllowFocus = False
        Me.colDOCFLAG.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDOCFLAG.OptionsColumn.AllowIncrementalSearch = False
        Me.colDOCFLAG.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDOCFLAG.OptionsColumn.AllowMove = False
        Me.colDOCFLAG.OptionsColumn.AllowShowHide = False
        Me.colDOCFLAG.OptionsColumn.AllowSize = False
        Me.colDOCFLAG.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDOCFLAG.OptionsColumn.FixedWidth = True
        Me.colDOCFLAG.OptionsColumn.ReadOnly = True
        Me.colDOCFLAG.OptionsColumn.ShowCaption = False
        Me.colDOCFLAG.OptionsColumn.ShowInCustomizationForm = False
        Me.colDOCFLAG.Visible = True
        Me.colDOCFLAG.VisibleIndex = 0
        Me.colDOCFLAG.Width = 26
        '
        'REP_ImageCombo1
        '
        Me.REP_ImageCombo1.AutoHeight = False
        Me.REP_ImageCombo1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.REP_ImageCombo1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.REP_ImageCombo1.Name = "REP_ImageCombo1"
        Me.REP_ImageCombo1.SmallImages = Me.imlDoc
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
        Me.colRMZ_DATDOK.VisibleIndex = 2
        Me.colRMZ_DATDOK.Width = 91
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PARTNER.Visible = True
        Me.colRMZ_PARTNER.VisibleIndex = 3
        Me.colRMZ_PARTNER.Width = 104
        '
        'colPARTNERNAZIV
        '
        Me.colPARTNERNAZIV.FieldName = "PARTNERNAZIV"
        Me.colPARTNERNAZIV.Name = "colPARTNERNAZIV"
        Me.colPARTNERNAZIV.OptionsColumn.AllowEdit = False
        Me.colPARTNERNAZIV.OptionsColumn.AllowFocus = False
        Me.colPARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNERNAZIV.Visible = True
        Me.colPARTNERNAZIV.VisibleIndex = 4
        Me.colPARTNERNAZIV.Width = 104
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 5
        Me.colRMZ_OBRJED.Width = 121
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOBRJEDNAZIV.Width = 71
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
        'colRMZ_DDC
        '
        Me.colRMZ_DDC.FieldName = "RMZ_DDC"
        Me.colRMZ_DDC.Name = "colRMZ_DDC"
        Me.colRMZ_DDC.OptionsColumn.AllowEdit = False
        Me.colRMZ_DDC.OptionsColumn.AllowFocus = False
        Me.colRMZ_DDC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.MinWidth = 75
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_SKLADISTE.Visible = True
        Me.colRMZ_SKLADISTE.VisibleIndex = 6
        Me.colRMZ_SKLADISTE.Width = 127
        '
        'colRMZ_VALUTA
        '
        Me.colRMZ_VALUTA.FieldName = "RMZ_VALUTA"
        Me.colRMZ_VALUTA.Name = "colRMZ_VALUTA"
        Me.colRMZ_VALUTA.OptionsColumn.AllowEdit = False
        Me.colRMZ_VALUTA.OptionsColumn.AllowFocus = False
        Me.colRMZ_VALUTA.Visible = True
        Me.colRMZ_VALUTA.VisibleIndex = 7
        Me.colRMZ_VALUTA.Width = 104
        '
        'colRMZ_DOKPRATECI
        '
        Me.colRMZ_DOKPRATECI.FieldName = "RMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.Name = "colRMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOKPRATECI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOKPRATECI.Visible = True
        Me.colRMZ_DOKPRATECI.VisibleIndex = 8
        Me.colRMZ_DOKPRATECI.Width = 104
        '
        'colRMZ_DATDOKPRATECI
        '
        Me.colRMZ_DATDOKPRATECI.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOKPRATECI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOKPRATECI.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOKPRATECI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOKPRATECI.FieldName = "RMZ_DATDOKPRATECI"
        Me.colRMZ_DATDOKPRATECI.Name = "colRMZ_DATDOKPRATECI"
        Me.colRMZ_DATDOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOKPRATECI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOKPRATECI.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colRMZ_DATDOKPRATECI.Visible = True
        Me.colRMZ_DATDOKPRATECI.VisibleIndex = 9
        Me.colRMZ_DATDOKPRATECI.Width = 112
        '
        'colRMZ_REAL_UGOVORID
        '
        Me.colRMZ_REAL_UGOVORID.FieldName = "RMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.Name = "colRMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowEdit = False
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowFocus = False
        Me.colRMZ_REAL_UGOVORID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_NARUDZBA
        '
        Me.colRMZ_NARUDZBA.FieldName = "RMZ_NARUDZBA"
        Me.colRMZ_NARUDZBA.Name = "colRMZ_NARUDZBA"
        Me.colRMZ_NARUDZBA.OptionsColumn.AllowEdit = False
        Me.colRMZ_NARUDZBA.OptionsColumn.AllowFocus = False
        Me.colRMZ_NARUDZBA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_OTAC_ID
        '
        Me.colRMZ_OTAC_ID.Caption = "VezaKalk"
        Me.colRMZ_OTAC_ID.FieldName = "RMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.Name = "colRMZ_OTAC_ID"
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_OTAC_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_OTAC_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_POS_SMJENA
        '
        Me.colRMZ_POS_SMJENA.Caption = "VezaPremaZbirnojNar"
        Me.colRMZ_POS_SMJENA.FieldName = "RMZ_POS_SMJENA"
        Me.colRMZ_POS_SMJENA.Name = "colRMZ_POS_SMJENA"
        Me.colRMZ_POS_SMJENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_SMJENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_SMJENA.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_POS_SMJENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_NAPOMENA
        '
        Me.colRMZ_NAPOMENA.FieldName = "RMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.Name = "colRMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_ISPORUKA_STATUS
        '
        Me.colRMZ_ISPORUKA_STATUS.FieldName = "RMZ_ISPORUKA_STATUS"
        Me.colRMZ_ISPORUKA_STATUS.Name = "colRMZ_ISPORUKA_STATUS"
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMZ_ISPORUKA_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colTipPartnera
        '
        Me.colTipPartnera.FieldName = "TipPartnera"
        Me.colTipPartnera.Name = "colTipPartnera"
        Me.colTipPartnera.OptionsColumn.AllowEdit = False
        Me.colTipPartnera.OptionsColumn.AllowFocus = False
        Me.colTipPartnera.OptionsColumn.ShowInCustomizationForm = False
        Me.colTipPartnera.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colTipPartnera.Visible = True
        Me.colTipPartnera.VisibleIndex = 10
        '
        'GCSta
        '
        Me.GCSta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(1002, 291)
        Me.GCSta.TabIndex = 2
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colRMS_POS_UDIOZAVODA, Me.colRMS_IZLAZ, Me.colRMS_FC, Me.colRMS_NC, Me.colRMS_MARZA, Me.colRMS_VPC, Me.colRMS_MPC, Me.colRMS_IZLAZNV, Me.colRMS_IZLAZVPV, Me.colRMS_IZLAZMPV, Me.colRMS_TARIFA, Me.colRMS_POREZ, Me.colRMS_POPUSTPOS, Me.colRMS_ZAVISNI_NIV, Me.colRMS_UNESENIBARKOD, Me.colRMS_DODATNIOPIS, Me.colART_ORGBROJ, Me.colMaxKolStavke})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZNV", Nothing, "{0:n2}", 0D)})
        Me.GVSta.IndicatorWidth = 30
        Me.GVSta.Name = "GVSta"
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
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 57
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.Visible = True
        Me.colART_KATBR.VisibleIndex = 1
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 2
        Me.colART_NAZIV.Width = 101
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 3
        Me.colART_JM.Width = 60
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colAGP_NAZIV.Visible = True
        Me.colAGP_NAZIV.VisibleIndex = 4
        '
        'colRMS_POS_UDIOZAVODA
        '
        Me.colRMS_POS_UDIOZAVODA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POS_UDIOZAVODA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POS_UDIOZAVODA.DisplayFormat.FormatString = "n2"
        Me.colRMS_POS_UDIOZAVODA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POS_UDIOZAVODA.FieldName = "RMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.Name = "colRMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_UDIOZAVODA.Visible = True
        Me.colRMS_POS_UDIOZAVODA.VisibleIndex = 5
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
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.VisibleIndex = 6
        Me.colRMS_IZLAZ.Width = 49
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
        Me.colRMS_NC.VisibleIndex = 7
        '
        'colRMS_MARZA
        '
        Me.colRMS_MARZA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MARZA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MARZA.DisplayFormat.FormatString = "n2"
        Me.colRMS_MARZA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MARZA.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA.Name = "colRMS_MARZA"
        Me.colRMS_MARZA.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA.OptionsColumn.AllowFocus = False
        Me.colRMS_MARZA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_MPC
        '
        Me.colRMS_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC.FieldName = "RMS_MPC"
        Me.colRMS_MPC.Name = "colRMS_MPC"
        Me.colRMS_MPC.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC.OptionsColumn.ShowInCustomizationForm = False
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
        Me.colRMS_IZLAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZNV", "{0:n2}", 0D)})
        Me.colRMS_IZLAZNV.Width = 61
        '
        'colRMS_IZLAZVPV
        '
        Me.colRMS_IZLAZVPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZVPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZVPV.FieldName = "RMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.Name = "colRMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZVPV.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_IZLAZVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZVPV", "{0:n2}", 0D)})
        Me.colRMS_IZLAZVPV.Tag = 0D
        '
        'colRMS_IZLAZMPV
        '
        Me.colRMS_IZLAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZMPV.FieldName = "RMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.Name = "colRMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMPV.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_IZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}", 0D)})
        Me.colRMS_IZLAZMPV.Width = 61
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_TARIFA.Width = 72
        '
        'colRMS_POREZ
        '
        Me.colRMS_POREZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POREZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POREZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_POREZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZ.OptionsColumn.ShowInCustomizationForm = False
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
        '
        'colRMS_ZAVISNI_NIV
        '
        Me.colRMS_ZAVISNI_NIV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ZAVISNI_NIV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ZAVISNI_NIV.Caption = "reklamirano"
        Me.colRMS_ZAVISNI_NIV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ZAVISNI_NIV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ZAVISNI_NIV.FieldName = "RMS_ZAVISNI_NIV"
        Me.colRMS_ZAVISNI_NIV.Name = "colRMS_ZAVISNI_NIV"
        Me.colRMS_ZAVISNI_NIV.OptionsColumn.AllowEdit = False
        Me.colRMS_ZAVISNI_NIV.OptionsColumn.AllowFocus = False
        '
        'colRMS_UNESENIBARKOD
        '
        Me.colRMS_UNESENIBARKOD.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.Name = "colRMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        '
        'colRMS_DODATNIOPIS
        '
        Me.colRMS_DODATNIOPIS.Caption = "GridColumn1"
        Me.colRMS_DODATNIOPIS.FieldName = "RMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.Name = "colRMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowEdit = False
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowFocus = False
        '
        'colART_ORGBROJ
        '
        Me.colART_ORGBROJ.Caption = "org broj"
        Me.colART_ORGBROJ.FieldName = "ART_ORGBROJ"
        Me.colART_ORGBROJ.Name = "colART_ORGBROJ"
        Me.colART_ORGBROJ.OptionsColumn.AllowEdit = False
        Me.colART_ORGBROJ.OptionsColumn.AllowFocus = False
        Me.colART_ORGBROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colMaxKolStavke
        '
        Me.colMaxKolStavke.Caption = "Max Kol."
        Me.colMaxKolStavke.DisplayFormat.FormatString = "n2"
        Me.colMaxKolStavke.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMaxKolStavke.FieldName = "MaxKolStavke"
        Me.colMaxKolStavke.Name = "colMaxKolStavke"
        Me.colMaxKolStavke.OptionsColumn.AllowEdit = False
        Me.colMaxKolStavke.OptionsColumn.AllowFocus = False
        Me.colMaxKolStavke.OptionsColumn.ShowInCustomizationForm = False
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(900, 15)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 61
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(114, 573)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 64
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintSaOpisom), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintSamoOpis), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintSamoOpis2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintKaoPrimka, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintKaoPrimkaSaOpisom), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintZbirno, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintReklamacija), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintZapremina), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintNarudzbaPaketno), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintStandard, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintOrgBroj), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintStandardNaruceno), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUgovoriTemplate, True)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'btnPrintSaOpisom
        '
        Me.btnPrintSaOpisom.Caption = "btnPrintSaOpisom"
        Me.btnPrintSaOpisom.Id = 10
        Me.btnPrintSaOpisom.ImageOptions.Image = CType(resources.GetObject("btnPrintSaOpisom.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintSaOpisom.Name = "btnPrintSaOpisom"
        '
        'btnPrintSamoOpis
        '
        Me.btnPrintSamoOpis.Caption = "btnPrintSamoOpis"
        Me.btnPrintSamoOpis.Id = 32
        Me.btnPrintSamoOpis.Name = "btnPrintSamoOpis"
        '
        'btnPrintSamoOpis2
        '
        Me.btnPrintSamoOpis2.Caption = "btnPrintSamoOpis2"
        Me.btnPrintSamoOpis2.Id = 33
        Me.btnPrintSamoOpis2.Name = "btnPrintSamoOpis2"
        '
        'btnPrintKaoPrimka
        '
        Me.btnPrintKaoPrimka.Caption = "btnPrintKaoPrimka"
        Me.btnPrintKaoPrimka.Id = 7
        Me.btnPrintKaoPrimka.ImageOptions.Image = CType(resources.GetObject("btnPrintKaoPrimka.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintKaoPrimka.Name = "btnPrintKaoPrimka"
        '
        'btnPrintKaoPrimkaSaOpisom
        '
        Me.btnPrintKaoPrimkaSaOpisom.Caption = "btnPrintKaoPrimkaSaOpisom"
        Me.btnPrintKaoPrimkaSaOpisom.Id = 23
        Me.btnPrintKaoPrimkaSaOpisom.ImageOptions.Image = CType(resources.GetObject("btnPrintKaoPrimkaSaOpisom.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintKaoPrimkaSaOpisom.Name = "btnPrintKaoPrimkaSaOpisom"
        '
        'btnPrintZbirno
        '
        Me.btnPrintZbirno.Caption = "btnPrintZbirno"
        Me.btnPrintZbirno.Id = 11
        Me.btnPrintZbirno.ImageOptions.Image = CType(resources.GetObject("btnPrintZbirno.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintZbirno.Name = "btnPrintZbirno"
        '
        'btnPrintReklamacija
        '
        Me.btnPrintReklamacija.Caption = "btnPrintReklamacija"
        Me.btnPrintReklamacija.Id = 12
        Me.btnPrintReklamacija.ImageOptions.Image = CType(resources.GetObject("btnPrintReklamacija.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintReklamacija.Name = "btnPrintReklamacija"
        '
        'btnPrintZapremina
        '
        Me.btnPrintZapremina.Caption = "btnPrintZapremina"
        Me.btnPrintZapremina.Id = 14
        Me.btnPrintZapremina.ImageOptions.Image = CType(resources.GetObject("btnPrintZapremina.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintZapremina.Name = "btnPrintZapremina"
        '
        'btnPrintNarudzbaPaketno
        '
        Me.btnPrintNarudzbaPaketno.Caption = "btnPrintNarudzbaPaketno"
        Me.btnPrintNarudzbaPaketno.Id = 25
        Me.btnPrintNarudzbaPaketno.Name = "btnPrintNarudzbaPaketno"
        '
        'btnPrintStandard
        '
        Me.btnPrintStandard.Caption = "btnPrintStandard"
        Me.btnPrintStandard.Id = 27
        Me.btnPrintStandard.Name = "btnPrintStandard"
        '
        'btnPrintOrgBroj
        '
        Me.btnPrintOrgBroj.Caption = "btnPrintOrgBroj"
        Me.btnPrintOrgBroj.Id = 29
        Me.btnPrintOrgBroj.Name = "btnPrintOrgBroj"
        '
        'btnPrintStandardNaruceno
        '
        Me.btnPrintStandardNaruceno.Caption = "btnPrintStandardNaruceno"
        Me.btnPrintStandardNaruceno.Id = 30
        Me.btnPrintStandardNaruceno.Name = "btnPrintStandardNaruceno"
        '
        'btnUgovoriTemplate
        '
        Me.btnUgovoriTemplate.Caption = "btnUgovoriTemplate"
        Me.btnUgovoriTemplate.Id = 28
        Me.btnUgovoriTemplate.ImageOptions.Image = CType(resources.GetObject("btnUgovoriTemplate.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUgovoriTemplate.Name = "btnUgovoriTemplate"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.imlDoc
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSnimiIzgled, Me.btnVratiDefaultIzgled, Me.btnSnimiStaZatvori, Me.btnNovaStavkaWizard, Me.btnAutoNarudzbe, Me.btnPotvrdaKolicina, Me.btnUnosKaoPrimka, Me.btnPrintKaoPrimka, Me.btnIzPomocnih, Me.btnPrintSaOpisom, Me.btnPrintZbirno, Me.btnPrintReklamacija, Me.btnNaruzbaDoMax, Me.btnPrintZapremina, Me.btnNovoZagWizard, Me.btnDonesiNC, Me.btnPonistiKolicine, Me.btnPonistiNC, Me.btnKontrolaKolicina, Me.btnImportExcel, Me.btnPrintKaoPrimkaSaOpisom, Me.btnExportXLSX, Me.btnPrintNarudzbaPaketno, Me.btnOdUgovora, Me.btnPrintStandard, Me.btnUgovoriTemplate, Me.btnPrintOrgBroj, Me.btnPrintStandardNaruceno, Me.btnBrisiMultiple, Me.btnPrintSamoOpis, Me.btnPrintSamoOpis2, Me.btnIzRadnihNaloga})
        Me.BarManager1.MaxItemId = 34
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1008, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 608)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1008, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 608)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1008, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 608)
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
        'btnNovaStavkaWizard
        '
        Me.btnNovaStavkaWizard.Caption = "btnNovaStavkaWizard"
        Me.btnNovaStavkaWizard.Id = 3
        Me.btnNovaStavkaWizard.Name = "btnNovaStavkaWizard"
        '
        'btnAutoNarudzbe
        '
        Me.btnAutoNarudzbe.Caption = "btnAutoNarudzbe"
        Me.btnAutoNarudzbe.Id = 4
        Me.btnAutoNarudzbe.ImageOptions.Image = CType(resources.GetObject("btnAutoNarudzbe.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAutoNarudzbe.Name = "btnAutoNarudzbe"
        '
        'btnPotvrdaKolicina
        '
        Me.btnPotvrdaKolicina.Caption = "btnPotvrdaKolicina"
        Me.btnPotvrdaKolicina.Id = 5
        Me.btnPotvrdaKolicina.ImageOptions.Image = CType(resources.GetObject("btnPotvrdaKolicina.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPotvrdaKolicina.Name = "btnPotvrdaKolicina"
        '
        'btnUnosKaoPrimka
        '
        Me.btnUnosKaoPrimka.Caption = "btnUnosKaoPrimka"
        Me.btnUnosKaoPrimka.Id = 6
        Me.btnUnosKaoPrimka.ImageOptions.Image = CType(resources.GetObject("btnUnosKaoPrimka.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUnosKaoPrimka.ImageOptions.ImageIndex = 0
        Me.btnUnosKaoPrimka.Name = "btnUnosKaoPrimka"
        '
        'btnIzPomocnih
        '
        Me.btnIzPomocnih.Caption = "btnIzPomocnih"
        Me.btnIzPomocnih.Id = 9
        Me.btnIzPomocnih.ImageOptions.Image = CType(resources.GetObject("btnIzPomocnih.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIzPomocnih.Name = "btnIzPomocnih"
        '
        'btnNaruzbaDoMax
        '
        Me.btnNaruzbaDoMax.Caption = "btnNaruzbaDoMax"
        Me.btnNaruzbaDoMax.Id = 13
        Me.btnNaruzbaDoMax.ImageOptions.Image = CType(resources.GetObject("btnNaruzbaDoMax.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNaruzbaDoMax.Name = "btnNaruzbaDoMax"
        '
        'btnNovoZagWizard
        '
        Me.btnNovoZagWizard.Caption = "btnNovoZagWizard"
        Me.btnNovoZagWizard.Id = 15
        Me.btnNovoZagWizard.ImageOptions.Image = CType(resources.GetObject("btnNovoZagWizard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNovoZagWizard.Name = "btnNovoZagWizard"
        '
        'btnDonesiNC
        '
        Me.btnDonesiNC.Caption = "btnDonesiNC"
        Me.btnDonesiNC.Id = 18
        Me.btnDonesiNC.ImageOptions.Image = CType(resources.GetObject("btnDonesiNC.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDonesiNC.Name = "btnDonesiNC"
        '
        'btnPonistiKolicine
        '
        Me.btnPonistiKolicine.Caption = "btnPonistiKolicine"
        Me.btnPonistiKolicine.Id = 19
        Me.btnPonistiKolicine.ImageOptions.Image = CType(resources.GetObject("btnPonistiKolicine.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPonistiKolicine.Name = "btnPonistiKolicine"
        '
        'btnPonistiNC
        '
        Me.btnPonistiNC.Caption = "btnPonistiNC"
        Me.btnPonistiNC.Id = 20
        Me.btnPonistiNC.ImageOptions.Image = CType(resources.GetObject("btnPonistiNC.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPonistiNC.Name = "btnPonistiNC"
        '
        'btnKontrolaKolicina
        '
        Me.btnKontrolaKolicina.Caption = "btnKontrolaKolicina"
        Me.btnKontrolaKolicina.Id = 21
        Me.btnKontrolaKolicina.ImageOptions.Image = CType(resources.GetObject("btnKontrolaKolicina.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKontrolaKolicina.Name = "btnKontrolaKolicina"
        '
        'btnImportExcel
        '
        Me.btnImportExcel.Caption = "Import Excel..."
        Me.btnImportExcel.Id = 22
        Me.btnImportExcel.ImageOptions.Image = CType(resources.GetObject("btnImportExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportExcel.Name = "btnImportExcel"
        '
        'btnExportXLSX
        '
        Me.btnExportXLSX.Caption = "Export Excel..."
        Me.btnExportXLSX.Id = 24
        Me.btnExportXLSX.ImageOptions.Image = CType(resources.GetObject("btnExportXLSX.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportXLSX.Name = "btnExportXLSX"
        '
        'btnOdUgovora
        '
        Me.btnOdUgovora.Caption = "btnOdUgovora"
        Me.btnOdUgovora.Id = 26
        Me.btnOdUgovora.ImageOptions.Image = CType(resources.GetObject("btnOdUgovora.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOdUgovora.Name = "btnOdUgovora"
        '
        'btnBrisiMultiple
        '
        Me.btnBrisiMultiple.Caption = "btnBrisiMultiple"
        Me.btnBrisiMultiple.Id = 31
        Me.btnBrisiMultiple.ImageOptions.Image = CType(resources.GetObject("btnBrisiMultiple.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBrisiMultiple.Name = "btnBrisiMultiple"
        '
        'btnIzRadnihNaloga
        '
        Me.btnIzRadnihNaloga.Caption = "btnIzRadnihNaloga"
        Me.btnIzRadnihNaloga.Id = 33
        Me.btnIzRadnihNaloga.ImageOptions.Image = CType(resources.GetObject("btnIzRadnihNaloga.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIzRadnihNaloga.Name = "btnIzRadnihNaloga"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(223, 573)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 63
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVratiDefaultIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAutoNarudzbe, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNaruzbaDoMax), New DevExpress.XtraBars.LinkPersistInfo(Me.btnIzPomocnih), New DevExpress.XtraBars.LinkPersistInfo(Me.btnIzRadnihNaloga), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPotvrdaKolicina), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPonistiKolicine), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPonistiNC), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKontrolaKolicina), New DevExpress.XtraBars.LinkPersistInfo(Me.btnOdUgovora), New DevExpress.XtraBars.LinkPersistInfo(Me.btnBrisiMultiple), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportXLSX, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUnosKaoPrimka, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDonesiNC)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(5, 573)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 62
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(900, 573)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 65
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.lbnObrJed)
        Me.pnlZag.Controls.Add(Me.txtObrJed)
        Me.pnlZag.Controls.Add(Me.lblObrJed)
        Me.pnlZag.Controls.Add(Me.lblUpozorenje)
        Me.pnlZag.Controls.Add(Me.cboStatusIsporuke)
        Me.pnlZag.Controls.Add(Me.lblStatusIsporuke)
        Me.pnlZag.Controls.Add(Me.lblVezaNarKupca)
        Me.pnlZag.Controls.Add(Me.txtVezaNarKupca)
        Me.pnlZag.Controls.Add(Me.GLETenderi)
        Me.pnlZag.Controls.Add(Me.lblTender)
        Me.pnlZag.Controls.Add(Me.lblOrderNo)
        Me.pnlZag.Controls.Add(Me.txtOrderNo)
        Me.pnlZag.Controls.Add(Me.LookUpValuta)
        Me.pnlZag.Controls.Add(Me.lblValuta)
        Me.pnlZag.Controls.Add(Me.LookUpSkladista)
        Me.pnlZag.Controls.Add(Me.lblSkladiste)
        Me.pnlZag.Controls.Add(Me.lblOrderDate)
        Me.pnlZag.Controls.Add(Me.deOrderDate)
        Me.pnlZag.Controls.Add(Me.lbnDobavljac)
        Me.pnlZag.Controls.Add(Me.txtDobavljac)
        Me.pnlZag.Controls.Add(Me.lblDobavljac)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.lblBroj)
        Me.pnlZag.Controls.Add(Me.lblDatum)
        Me.pnlZag.Controls.Add(Me.txtBroj)
        Me.pnlZag.Controls.Add(Me.deDatum)
        Me.pnlZag.Location = New System.Drawing.Point(890, 26)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(952, 538)
        Me.pnlZag.TabIndex = 71
        Me.pnlZag.Visible = False
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(330, 442)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 44
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(165, 439)
        Me.txtObrJed.MenuManager = Me.BarManager1
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(159, 20)
        Me.txtObrJed.TabIndex = 23
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(49, 442)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 42
        Me.lblObrJed.Text = "lblObrJed"
        '
        'lblUpozorenje
        '
        Me.lblUpozorenje.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUpozorenje.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblUpozorenje.Appearance.Options.UseForeColor = True
        Me.lblUpozorenje.Appearance.Options.UseTextOptions = True
        Me.lblUpozorenje.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblUpozorenje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUpozorenje.Location = New System.Drawing.Point(49, 474)
        Me.lblUpozorenje.Name = "lblUpozorenje"
        Me.lblUpozorenje.Size = New System.Drawing.Size(860, 21)
        Me.lblUpozorenje.TabIndex = 41
        Me.lblUpozorenje.Text = "lblUpozorenje"
        '
        'cboStatusIsporuke
        '
        Me.cboStatusIsporuke.EnterMoveNextControl = True
        Me.cboStatusIsporuke.Location = New System.Drawing.Point(165, 413)
        Me.cboStatusIsporuke.MenuManager = Me.BarManager1
        Me.cboStatusIsporuke.Name = "cboStatusIsporuke"
        Me.cboStatusIsporuke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboStatusIsporuke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboStatusIsporuke.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatusIsporuke.Properties.DropDownRows = 5
        Me.cboStatusIsporuke.Properties.ImmediatePopup = True
        Me.cboStatusIsporuke.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboStatusIsporuke.Size = New System.Drawing.Size(159, 20)
        Me.cboStatusIsporuke.TabIndex = 22
        '
        'lblStatusIsporuke
        '
        Me.lblStatusIsporuke.Location = New System.Drawing.Point(49, 416)
        Me.lblStatusIsporuke.Name = "lblStatusIsporuke"
        Me.lblStatusIsporuke.Size = New System.Drawing.Size(83, 13)
        Me.lblStatusIsporuke.TabIndex = 21
        Me.lblStatusIsporuke.Text = "lblStatusIsporuke"
        '
        'lblVezaNarKupca
        '
        Me.lblVezaNarKupca.Location = New System.Drawing.Point(49, 390)
        Me.lblVezaNarKupca.Name = "lblVezaNarKupca"
        Me.lblVezaNarKupca.Size = New System.Drawing.Size(79, 13)
        Me.lblVezaNarKupca.TabIndex = 19
        Me.lblVezaNarKupca.Text = "lblVezaNarKupca"
        '
        'txtVezaNarKupca
        '
        Me.txtVezaNarKupca.EnterMoveNextControl = True
        Me.txtVezaNarKupca.Location = New System.Drawing.Point(165, 387)
        Me.txtVezaNarKupca.Name = "txtVezaNarKupca"
        Me.txtVezaNarKupca.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVezaNarKupca.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVezaNarKupca.Properties.MaxLength = 30
        Me.txtVezaNarKupca.Size = New System.Drawing.Size(159, 20)
        Me.txtVezaNarKupca.TabIndex = 20
        '
        'GLETenderi
        '
        Me.GLETenderi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GLETenderi.EnterMoveNextControl = True
        Me.GLETenderi.Location = New System.Drawing.Point(678, 200)
        Me.GLETenderi.Name = "GLETenderi"
        Me.GLETenderi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GLETenderi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GLETenderi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GLETenderi.Properties.NullText = ""
        Me.GLETenderi.Properties.PopupFormSize = New System.Drawing.Size(450, 300)
        Me.GLETenderi.Properties.PopupView = Me.GridLookUpEdit1View
        Me.GLETenderi.Size = New System.Drawing.Size(231, 20)
        Me.GLETenderi.TabIndex = 16
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVM, Me.colDM, Me.colUgovorDatum})
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowAutoFilterRow = True
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.GridLookUpEdit1View.OptionsView.ShowIndicator = False
        '
        'colVM
        '
        Me.colVM.Caption = "GridColumn1"
        Me.colVM.FieldName = "VM"
        Me.colVM.Name = "colVM"
        Me.colVM.OptionsColumn.AllowEdit = False
        Me.colVM.OptionsColumn.AllowFocus = False
        Me.colVM.OptionsColumn.ShowInExpressionEditor = False
        '
        'colDM
        '
        Me.colDM.Caption = "UG"
        Me.colDM.FieldName = "DM"
        Me.colDM.Name = "colDM"
        Me.colDM.OptionsColumn.AllowEdit = False
        Me.colDM.OptionsColumn.AllowFocus = False
        Me.colDM.Visible = True
        Me.colDM.VisibleIndex = 0
        Me.colDM.Width = 260
        '
        'colUgovorDatum
        '
        Me.colUgovorDatum.AppearanceHeader.Options.UseTextOptions = True
        Me.colUgovorDatum.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUgovorDatum.DisplayFormat.FormatString = "d"
        Me.colUgovorDatum.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colUgovorDatum.FieldName = "DATUM"
        Me.colUgovorDatum.Name = "colUgovorDatum"
        Me.colUgovorDatum.OptionsColumn.AllowEdit = False
        Me.colUgovorDatum.OptionsColumn.AllowFocus = False
        Me.colUgovorDatum.Visible = True
        Me.colUgovorDatum.VisibleIndex = 1
        Me.colUgovorDatum.Width = 100
        '
        'lblTender
        '
        Me.lblTender.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTender.Location = New System.Drawing.Point(580, 203)
        Me.lblTender.Name = "lblTender"
        Me.lblTender.Size = New System.Drawing.Size(44, 13)
        Me.lblTender.TabIndex = 15
        Me.lblTender.Text = "lblTender"
        '
        'lblOrderNo
        '
        Me.lblOrderNo.Location = New System.Drawing.Point(45, 125)
        Me.lblOrderNo.Name = "lblOrderNo"
        Me.lblOrderNo.Size = New System.Drawing.Size(51, 13)
        Me.lblOrderNo.TabIndex = 7
        Me.lblOrderNo.Text = "lblOrderNo"
        '
        'txtOrderNo
        '
        Me.txtOrderNo.EnterMoveNextControl = True
        Me.txtOrderNo.Location = New System.Drawing.Point(165, 122)
        Me.txtOrderNo.Name = "txtOrderNo"
        Me.txtOrderNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOrderNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOrderNo.Properties.MaxLength = 30
        Me.txtOrderNo.Size = New System.Drawing.Size(159, 20)
        Me.txtOrderNo.TabIndex = 8
        '
        'LookUpValuta
        '
        Me.LookUpValuta.EnterMoveNextControl = True
        Me.LookUpValuta.Location = New System.Drawing.Point(165, 200)
        Me.LookUpValuta.Name = "LookUpValuta"
        Me.LookUpValuta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpValuta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpValuta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpValuta.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LookUpValuta.Properties.NullText = ""
        Me.LookUpValuta.Properties.ShowFooter = False
        Me.LookUpValuta.Properties.ShowHeader = False
        Me.LookUpValuta.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpValuta.Size = New System.Drawing.Size(159, 20)
        Me.LookUpValuta.TabIndex = 14
        '
        'lblValuta
        '
        Me.lblValuta.Location = New System.Drawing.Point(45, 203)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Size = New System.Drawing.Size(40, 13)
        Me.lblValuta.TabIndex = 13
        Me.lblValuta.Text = "lblValuta"
        '
        'LookUpSkladista
        '
        Me.LookUpSkladista.EnterMoveNextControl = True
        Me.LookUpSkladista.Location = New System.Drawing.Point(165, 174)
        Me.LookUpSkladista.Name = "LookUpSkladista"
        Me.LookUpSkladista.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpSkladista.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpSkladista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpSkladista.Properties.DropDownRows = 10
        Me.LookUpSkladista.Properties.NullText = ""
        Me.LookUpSkladista.Properties.ShowFooter = False
        Me.LookUpSkladista.Properties.ShowHeader = False
        Me.LookUpSkladista.Size = New System.Drawing.Size(256, 20)
        Me.LookUpSkladista.TabIndex = 12
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Location = New System.Drawing.Point(45, 177)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Size = New System.Drawing.Size(52, 13)
        Me.lblSkladiste.TabIndex = 11
        Me.lblSkladiste.Text = "lblSkladiste"
        '
        'lblOrderDate
        '
        Me.lblOrderDate.Location = New System.Drawing.Point(45, 151)
        Me.lblOrderDate.Name = "lblOrderDate"
        Me.lblOrderDate.Size = New System.Drawing.Size(61, 13)
        Me.lblOrderDate.TabIndex = 9
        Me.lblOrderDate.Text = "lblOrderDate"
        '
        'deOrderDate
        '
        Me.deOrderDate.EditValue = Nothing
        Me.deOrderDate.EnterMoveNextControl = True
        Me.deOrderDate.Location = New System.Drawing.Point(165, 148)
        Me.deOrderDate.Name = "deOrderDate"
        Me.deOrderDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOrderDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOrderDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOrderDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOrderDate.Properties.Mask.EditMask = ""
        Me.deOrderDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOrderDate.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOrderDate.Properties.NullDate = New Date(1939, 7, 7, 17, 8, 50, 0)
        Me.deOrderDate.Size = New System.Drawing.Size(159, 20)
        Me.deOrderDate.TabIndex = 10
        '
        'lbnDobavljac
        '
        Me.lbnDobavljac.Location = New System.Drawing.Point(330, 99)
        Me.lbnDobavljac.Name = "lbnDobavljac"
        Me.lbnDobavljac.Size = New System.Drawing.Size(61, 13)
        Me.lbnDobavljac.TabIndex = 6
        Me.lbnDobavljac.Text = "lbnDobavljac"
        '
        'txtDobavljac
        '
        Me.txtDobavljac.EnterMoveNextControl = True
        Me.txtDobavljac.Location = New System.Drawing.Point(165, 96)
        Me.txtDobavljac.Name = "txtDobavljac"
        Me.txtDobavljac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDobavljac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDobavljac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDobavljac.Properties.MaxLength = 13
        Me.txtDobavljac.Size = New System.Drawing.Size(159, 20)
        Me.txtDobavljac.TabIndex = 5
        '
        'lblDobavljac
        '
        Me.lblDobavljac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDobavljac.Appearance.Options.UseFont = True
        Me.lblDobavljac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDobavljac.Location = New System.Drawing.Point(45, 99)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Size = New System.Drawing.Size(57, 13)
        Me.lblDobavljac.TabIndex = 4
        Me.lblDobavljac.Text = "lblDobavljac"
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(851, 501)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(90, 30)
        Me.btnOtkaziZag.TabIndex = 24
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(755, 501)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimiZag.TabIndex = 23
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Appearance.Options.UseForeColor = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(45, 229)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 17
        Me.lblNapomena.Text = "lblNapomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(165, 226)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(744, 155)
        Me.txtNapomena.TabIndex = 18
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(45, 47)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(45, 73)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(165, 44)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(159, 20)
        Me.txtBroj.TabIndex = 1
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(165, 70)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 8, 38, 0)
        Me.deDatum.Size = New System.Drawing.Size(159, 20)
        Me.deDatum.TabIndex = 3
        '
        'PopupSnimiSta
        '
        Me.PopupSnimiSta.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiStaZatvori)})
        Me.PopupSnimiSta.Manager = Me.BarManager1
        Me.PopupSnimiSta.Name = "PopupSnimiSta"
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Horizontal = False
        Me.pnlSta.Location = New System.Drawing.Point(940, 10)
        Me.pnlSta.Name = "pnlSta"
        '
        'pnlSta.Panel1
        '
        Me.pnlSta.Panel1.MinSize = 100
        Me.pnlSta.Panel1.Text = "Panel1"
        '
        'pnlSta.Panel2
        '
        Me.pnlSta.Panel2.Controls.Add(Me.lblNacinNC)
        Me.pnlSta.Panel2.Controls.Add(Me.lblUpozorenjeArtikla)
        Me.pnlSta.Panel2.Controls.Add(Me.lblReklamirano)
        Me.pnlSta.Panel2.Controls.Add(Me.ceReklamirano)
        Me.pnlSta.Panel2.Controls.Add(Me.GCBar)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPrebaciUnos)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKursValuta)
        Me.pnlSta.Panel2.Controls.Add(Me.ceKursValuta)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPotvrdjeno)
        Me.pnlSta.Panel2.Controls.Add(Me.cePotvrdjeno)
        Me.pnlSta.Panel2.Controls.Add(Me.lblIznosKM)
        Me.pnlSta.Panel2.Controls.Add(Me.ceIznosKM)
        Me.pnlSta.Panel2.Controls.Add(Me.lblDodatniOpis)
        Me.pnlSta.Panel2.Controls.Add(Me.txtDodatniOpis)
        Me.pnlSta.Panel2.Controls.Add(Me.chkKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.ceCijenaValuta)
        Me.pnlSta.Panel2.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Panel2.Controls.Add(Me.lblCijenaValuta)
        Me.pnlSta.Panel2.Controls.Add(Me.lblIznosValuta)
        Me.pnlSta.Panel2.Controls.Add(Me.lblCijenaKM)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.ceKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lbnSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Panel2.Controls.Add(Me.ceIznosValuta)
        Me.pnlSta.Panel2.Controls.Add(Me.ceCijenaKM)
        Me.pnlSta.Panel2.MinSize = 300
        Me.pnlSta.Panel2.Text = "Panel2"
        Me.pnlSta.Size = New System.Drawing.Size(952, 547)
        Me.pnlSta.SplitterPosition = 122
        Me.pnlSta.TabIndex = 77
        Me.pnlSta.Text = "SplitContainerControl1"
        Me.pnlSta.Visible = False
        '
        'lblNacinNC
        '
        Me.lblNacinNC.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.lblNacinNC.Appearance.Options.UseForeColor = True
        Me.lblNacinNC.Appearance.Options.UseTextOptions = True
        Me.lblNacinNC.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblNacinNC.Location = New System.Drawing.Point(285, 139)
        Me.lblNacinNC.Name = "lblNacinNC"
        Me.lblNacinNC.Size = New System.Drawing.Size(50, 13)
        Me.lblNacinNC.TabIndex = 70
        Me.lblNacinNC.Text = "lblNacinNC"
        '
        'lblUpozorenjeArtikla
        '
        Me.lblUpozorenjeArtikla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUpozorenjeArtikla.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblUpozorenjeArtikla.Appearance.Options.UseForeColor = True
        Me.lblUpozorenjeArtikla.Appearance.Options.UseTextOptions = True
        Me.lblUpozorenjeArtikla.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblUpozorenjeArtikla.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUpozorenjeArtikla.Location = New System.Drawing.Point(418, 265)
        Me.lblUpozorenjeArtikla.Name = "lblUpozorenjeArtikla"
        Me.lblUpozorenjeArtikla.Size = New System.Drawing.Size(515, 109)
        Me.lblUpozorenjeArtikla.TabIndex = 69
        Me.lblUpozorenjeArtikla.Text = "lblUpozorenjeArtikla"
        '
        'lblReklamirano
        '
        Me.lblReklamirano.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblReklamirano.Appearance.Options.UseFont = True
        Me.lblReklamirano.Location = New System.Drawing.Point(43, 115)
        Me.lblReklamirano.Name = "lblReklamirano"
        Me.lblReklamirano.Size = New System.Drawing.Size(68, 13)
        Me.lblReklamirano.TabIndex = 68
        Me.lblReklamirano.Text = "lblReklamirano"
        '
        'ceReklamirano
        '
        Me.ceReklamirano.EnterMoveNextControl = True
        Me.ceReklamirano.Location = New System.Drawing.Point(160, 112)
        Me.ceReklamirano.Name = "ceReklamirano"
        Me.ceReklamirano.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceReklamirano.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceReklamirano.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceReklamirano.Properties.DisplayFormat.FormatString = "n2"
        Me.ceReklamirano.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceReklamirano.Properties.EditFormat.FormatString = "n2"
        Me.ceReklamirano.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceReklamirano.Properties.Mask.EditMask = "n2"
        Me.ceReklamirano.Properties.Precision = 2
        Me.ceReklamirano.Size = New System.Drawing.Size(119, 20)
        Me.ceReklamirano.TabIndex = 7
        '
        'GCBar
        '
        Me.GCBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCBar.Location = New System.Drawing.Point(543, 33)
        Me.GCBar.MainView = Me.GVBarKodovi
        Me.GCBar.MenuManager = Me.BarManager1
        Me.GCBar.Name = "GCBar"
        Me.GCBar.Size = New System.Drawing.Size(400, 200)
        Me.GCBar.TabIndex = 66
        Me.GCBar.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVBarKodovi})
        '
        'GVBarKodovi
        '
        Me.GVBarKodovi.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colART_BARKOD, Me.colART_BARKODOPIS})
        Me.GVBarKodovi.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVBarKodovi.GridControl = Me.GCBar
        Me.GVBarKodovi.Name = "GVBarKodovi"
        Me.GVBarKodovi.OptionsBehavior.Editable = False
        Me.GVBarKodovi.OptionsNavigation.UseTabKey = False
        Me.GVBarKodovi.OptionsView.ShowGroupPanel = False
        '
        'colART_BARKOD
        '
        Me.colART_BARKOD.FieldName = "ART_BARKOD"
        Me.colART_BARKOD.Name = "colART_BARKOD"
        Me.colART_BARKOD.OptionsColumn.AllowEdit = False
        Me.colART_BARKOD.OptionsColumn.AllowFocus = False
        Me.colART_BARKOD.Visible = True
        Me.colART_BARKOD.VisibleIndex = 0
        Me.colART_BARKOD.Width = 95
        '
        'colART_BARKODOPIS
        '
        Me.colART_BARKODOPIS.FieldName = "ART_BARKODOPIS"
        Me.colART_BARKODOPIS.Name = "colART_BARKODOPIS"
        Me.colART_BARKODOPIS.OptionsColumn.AllowEdit = False
        Me.colART_BARKODOPIS.OptionsColumn.AllowFocus = False
        Me.colART_BARKODOPIS.Visible = True
        Me.colART_BARKODOPIS.VisibleIndex = 1
        Me.colART_BARKODOPIS.Width = 287
        '
        'lblPrebaciUnos
        '
        Me.lblPrebaciUnos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPrebaciUnos.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrebaciUnos.Appearance.Options.UseFont = True
        Me.lblPrebaciUnos.Location = New System.Drawing.Point(43, 398)
        Me.lblPrebaciUnos.Name = "lblPrebaciUnos"
        Me.lblPrebaciUnos.Size = New System.Drawing.Size(88, 14)
        Me.lblPrebaciUnos.TabIndex = 65
        Me.lblPrebaciUnos.Text = "lblPrebaciUnos"
        Me.lblPrebaciUnos.Visible = False
        '
        'lblKursValuta
        '
        Me.lblKursValuta.Location = New System.Drawing.Point(43, 165)
        Me.lblKursValuta.Name = "lblKursValuta"
        Me.lblKursValuta.Size = New System.Drawing.Size(61, 13)
        Me.lblKursValuta.TabIndex = 19
        Me.lblKursValuta.Text = "lblKursValuta"
        '
        'ceKursValuta
        '
        Me.ceKursValuta.Enabled = False
        Me.ceKursValuta.EnterMoveNextControl = True
        Me.ceKursValuta.Location = New System.Drawing.Point(160, 162)
        Me.ceKursValuta.Name = "ceKursValuta"
        Me.ceKursValuta.Properties.Appearance.Options.UseTextOptions = True
        Me.ceKursValuta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceKursValuta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKursValuta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKursValuta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKursValuta.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKursValuta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKursValuta.Properties.EditFormat.FormatString = "n2"
        Me.ceKursValuta.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKursValuta.Properties.Mask.EditMask = "n2"
        Me.ceKursValuta.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceKursValuta.Properties.MaxLength = 13
        Me.ceKursValuta.Size = New System.Drawing.Size(119, 20)
        Me.ceKursValuta.TabIndex = 20
        '
        'lblPotvrdjeno
        '
        Me.lblPotvrdjeno.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPotvrdjeno.Appearance.Options.UseFont = True
        Me.lblPotvrdjeno.Location = New System.Drawing.Point(43, 90)
        Me.lblPotvrdjeno.Name = "lblPotvrdjeno"
        Me.lblPotvrdjeno.Size = New System.Drawing.Size(63, 13)
        Me.lblPotvrdjeno.TabIndex = 5
        Me.lblPotvrdjeno.Text = "lblPotvrdjeno"
        '
        'cePotvrdjeno
        '
        Me.cePotvrdjeno.EnterMoveNextControl = True
        Me.cePotvrdjeno.Location = New System.Drawing.Point(160, 87)
        Me.cePotvrdjeno.Name = "cePotvrdjeno"
        Me.cePotvrdjeno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePotvrdjeno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePotvrdjeno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePotvrdjeno.Properties.DisplayFormat.FormatString = "n2"
        Me.cePotvrdjeno.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePotvrdjeno.Properties.EditFormat.FormatString = "n2"
        Me.cePotvrdjeno.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePotvrdjeno.Properties.Mask.EditMask = "n2"
        Me.cePotvrdjeno.Properties.Precision = 2
        Me.cePotvrdjeno.Size = New System.Drawing.Size(119, 20)
        Me.cePotvrdjeno.TabIndex = 6
        '
        'lblIznosKM
        '
        Me.lblIznosKM.Location = New System.Drawing.Point(43, 243)
        Me.lblIznosKM.Name = "lblIznosKM"
        Me.lblIznosKM.Size = New System.Drawing.Size(50, 13)
        Me.lblIznosKM.TabIndex = 13
        Me.lblIznosKM.Text = "lblIznosKM"
        '
        'ceIznosKM
        '
        Me.ceIznosKM.Enabled = False
        Me.ceIznosKM.EnterMoveNextControl = True
        Me.ceIznosKM.Location = New System.Drawing.Point(160, 240)
        Me.ceIznosKM.Name = "ceIznosKM"
        Me.ceIznosKM.Properties.Appearance.Options.UseTextOptions = True
        Me.ceIznosKM.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceIznosKM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosKM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosKM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosKM.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosKM.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosKM.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosKM.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosKM.Properties.Mask.EditMask = "n2"
        Me.ceIznosKM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceIznosKM.Properties.MaxLength = 13
        Me.ceIznosKM.Properties.Precision = 2
        Me.ceIznosKM.Size = New System.Drawing.Size(119, 20)
        Me.ceIznosKM.TabIndex = 14
        '
        'lblDodatniOpis
        '
        Me.lblDodatniOpis.Location = New System.Drawing.Point(43, 269)
        Me.lblDodatniOpis.Name = "lblDodatniOpis"
        Me.lblDodatniOpis.Size = New System.Drawing.Size(73, 13)
        Me.lblDodatniOpis.TabIndex = 15
        Me.lblDodatniOpis.Text = "lblDodatniTekst"
        '
        'txtDodatniOpis
        '
        Me.txtDodatniOpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDodatniOpis.EnterMoveNextControl = True
        Me.txtDodatniOpis.Location = New System.Drawing.Point(160, 266)
        Me.txtDodatniOpis.Name = "txtDodatniOpis"
        Me.txtDodatniOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDodatniOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDodatniOpis.Properties.MaxLength = 2000
        Me.txtDodatniOpis.Size = New System.Drawing.Size(244, 109)
        Me.txtDodatniOpis.TabIndex = 16
        '
        'chkKolicina
        '
        Me.chkKolicina.EnterMoveNextControl = True
        Me.chkKolicina.Location = New System.Drawing.Point(285, 61)
        Me.chkKolicina.Name = "chkKolicina"
        Me.chkKolicina.Properties.Caption = ""
        Me.chkKolicina.Size = New System.Drawing.Size(75, 20)
        Me.chkKolicina.TabIndex = 4
        Me.chkKolicina.TabStop = False
        '
        'ceCijenaValuta
        '
        Me.ceCijenaValuta.EnterMoveNextControl = True
        Me.ceCijenaValuta.Location = New System.Drawing.Point(160, 136)
        Me.ceCijenaValuta.Name = "ceCijenaValuta"
        Me.ceCijenaValuta.Properties.Appearance.Options.UseTextOptions = True
        Me.ceCijenaValuta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceCijenaValuta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijenaValuta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijenaValuta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijenaValuta.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijenaValuta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaValuta.Properties.EditFormat.FormatString = "n2"
        Me.ceCijenaValuta.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaValuta.Properties.Mask.EditMask = "n2"
        Me.ceCijenaValuta.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceCijenaValuta.Properties.MaxLength = 13
        Me.ceCijenaValuta.Size = New System.Drawing.Size(119, 20)
        Me.ceCijenaValuta.TabIndex = 8
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.DropDownControl = Me.PopupSnimiSta
        Me.btnSnimiSta.Location = New System.Drawing.Point(744, 382)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiSta.TabIndex = 17
        Me.btnSnimiSta.Text = "snimista"
        '
        'lblCijenaValuta
        '
        Me.lblCijenaValuta.Location = New System.Drawing.Point(43, 139)
        Me.lblCijenaValuta.Name = "lblCijenaValuta"
        Me.lblCijenaValuta.Size = New System.Drawing.Size(70, 13)
        Me.lblCijenaValuta.TabIndex = 7
        Me.lblCijenaValuta.Text = "lblCijenaValuta"
        '
        'lblIznosValuta
        '
        Me.lblIznosValuta.Location = New System.Drawing.Point(43, 217)
        Me.lblIznosValuta.Name = "lblIznosValuta"
        Me.lblIznosValuta.Size = New System.Drawing.Size(66, 13)
        Me.lblIznosValuta.TabIndex = 11
        Me.lblIznosValuta.Text = "lblIznosValuta"
        '
        'lblCijenaKM
        '
        Me.lblCijenaKM.Location = New System.Drawing.Point(43, 191)
        Me.lblCijenaKM.Name = "lblCijenaKM"
        Me.lblCijenaKM.Size = New System.Drawing.Size(54, 13)
        Me.lblCijenaKM.TabIndex = 9
        Me.lblCijenaKM.Text = "lblCijenaKM"
        '
        'lblKolicina
        '
        Me.lblKolicina.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKolicina.Appearance.Options.UseFont = True
        Me.lblKolicina.Location = New System.Drawing.Point(43, 64)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(45, 13)
        Me.lblKolicina.TabIndex = 2
        Me.lblKolicina.Text = "lblKolicina"
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(160, 61)
        Me.ceKolicina.Name = "ceKolicina"
        Me.ceKolicina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKolicina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicina.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.Mask.EditMask = "n2"
        Me.ceKolicina.Properties.Precision = 2
        Me.ceKolicina.Size = New System.Drawing.Size(119, 20)
        Me.ceKolicina.TabIndex = 3
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(160, 35)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.MaxLength = 31
        Me.txtSifra.Size = New System.Drawing.Size(119, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblSifra.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblSifra.Appearance.Options.UseFont = True
        Me.lblSifra.Appearance.Options.UseForeColor = True
        Me.lblSifra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSifra.Location = New System.Drawing.Point(43, 38)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 0
        Me.lblSifra.Text = "lblSifra"
        '
        'lbnSifra
        '
        Me.lbnSifra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnSifra.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbnSifra.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnSifra.Appearance.Options.UseBackColor = True
        Me.lbnSifra.Appearance.Options.UseFont = True
        Me.lbnSifra.Appearance.Options.UseForeColor = True
        Me.lbnSifra.Appearance.Options.UseTextOptions = True
        Me.lbnSifra.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbnSifra.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnSifra.Location = New System.Drawing.Point(3, 3)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(948, 21)
        Me.lbnSifra.TabIndex = 16
        Me.lbnSifra.Text = "lbnSifra"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(853, 382)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(90, 32)
        Me.btnOtkaziSta.TabIndex = 18
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'ceIznosValuta
        '
        Me.ceIznosValuta.Enabled = False
        Me.ceIznosValuta.EnterMoveNextControl = True
        Me.ceIznosValuta.Location = New System.Drawing.Point(160, 214)
        Me.ceIznosValuta.Name = "ceIznosValuta"
        Me.ceIznosValuta.Properties.Appearance.Options.UseTextOptions = True
        Me.ceIznosValuta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceIznosValuta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosValuta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosValuta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosValuta.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosValuta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosValuta.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosValuta.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosValuta.Properties.Mask.EditMask = "n2"
        Me.ceIznosValuta.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceIznosValuta.Properties.MaxLength = 13
        Me.ceIznosValuta.Properties.Precision = 2
        Me.ceIznosValuta.Size = New System.Drawing.Size(119, 20)
        Me.ceIznosValuta.TabIndex = 12
        '
        'ceCijenaKM
        '
        Me.ceCijenaKM.Enabled = False
        Me.ceCijenaKM.EnterMoveNextControl = True
        Me.ceCijenaKM.Location = New System.Drawing.Point(160, 188)
        Me.ceCijenaKM.Name = "ceCijenaKM"
        Me.ceCijenaKM.Properties.Appearance.Options.UseTextOptions = True
        Me.ceCijenaKM.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceCijenaKM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijenaKM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijenaKM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijenaKM.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijenaKM.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaKM.Properties.EditFormat.FormatString = "n2"
        Me.ceCijenaKM.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaKM.Properties.Mask.EditMask = "n2"
        Me.ceCijenaKM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceCijenaKM.Properties.MaxLength = 13
        Me.ceCijenaKM.Size = New System.Drawing.Size(119, 20)
        Me.ceCijenaKM.TabIndex = 10
        '
        'PopupNovaStavka
        '
        Me.PopupNovaStavka.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNovaStavkaWizard)})
        Me.PopupNovaStavka.Manager = Me.BarManager1
        Me.PopupNovaStavka.Name = "PopupNovaStavka"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.DropDownControl = Me.PopupNovaStavka
        Me.btnNovaStavka.Location = New System.Drawing.Point(791, 573)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 64
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'PopupNovoZaglavlje
        '
        Me.PopupNovoZaglavlje.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNovoZagWizard)})
        Me.PopupNovoZaglavlje.Manager = Me.BarManager1
        Me.PopupNovoZaglavlje.Name = "PopupNovoZaglavlje"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.DropDownControl = Me.PopupNovoZaglavlje
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(791, 15)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 60
        Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
        '
        'ProgresStanjaCjen
        '
        Me.ProgresStanjaCjen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgresStanjaCjen.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgresStanjaCjen.Appearance.Options.UseBackColor = True
        Me.ProgresStanjaCjen.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ProgresStanjaCjen.AppearanceCaption.Options.UseFont = True
        Me.ProgresStanjaCjen.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProgresStanjaCjen.AppearanceDescription.Options.UseFont = True
        Me.ProgresStanjaCjen.AutoHeight = True
        Me.ProgresStanjaCjen.AutoWidth = True
        Me.ProgresStanjaCjen.Caption = "Pričekajte"
        Me.ProgresStanjaCjen.Description = "Učitavanje cjenovnika dobavljača..."
        Me.ProgresStanjaCjen.Location = New System.Drawing.Point(558, 572)
        Me.ProgresStanjaCjen.Name = "ProgresStanjaCjen"
        Me.ProgresStanjaCjen.Size = New System.Drawing.Size(213, 35)
        Me.ProgresStanjaCjen.TabIndex = 83
        Me.ProgresStanjaCjen.TabStop = False
        Me.ProgresStanjaCjen.Text = "učitavanje"
        Me.ProgresStanjaCjen.Visible = False
        '
        'NarudzbeDobavForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1008, 608)
        Me.Controls.Add(Me.ProgresStanjaCjen)
        Me.Controls.Add(Me.btnNovoZaglavlje)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.btnNovaStavka)
        Me.Controls.Add(Me.btnIzmjeniStavku)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnServisi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.Controls.Add(Me.SCC)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("NarudzbeDobavForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(950, 540)
        Me.Name = "NarudzbeDobavForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NarudzbeDobavForm"
        CType(Me.GroupControl2, ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cboGodina.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCC.Panel1, ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        CType(Me.SCC.Panel2, ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.GCZag, ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GVZag, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REP_ImageCombo1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.txtObrJed.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatusIsporuke.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVezaNarKupca.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLETenderi.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrderNo.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpValuta.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpSkladista.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOrderDate.Properties.CalendarTimeProperties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOrderDate.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDobavljac.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupSnimiSta, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel1, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel2, ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.Panel2.ResumeLayout(False)
        Me.pnlSta.Panel2.PerformLayout()
        CType(Me.pnlSta, ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        CType(Me.ceReklamirano.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCBar, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVBarKodovi, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKursValuta.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePotvrdjeno.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosKM.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDodatniOpis.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKolicina.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijenaValuta.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosValuta.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijenaKM.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupNovaStavka, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupNovoZaglavlje, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
