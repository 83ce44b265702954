Partial Class POSForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POSForm))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.mnuOsnovni = New DevExpress.XtraBars.BarSubItem()
        Me.btnIzmjeni = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParametri = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReklamirani = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProvjeraArtikla = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTestPrintera = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintX = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintZ = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUMemoriju = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIzMemorije = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNefiskalniRezim = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIzPredracuna = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVratiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUplate = New DevExpress.XtraBars.BarButtonItem()
        Me.btnIzlaz = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPaneli = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPanelUnosVisible = New DevExpress.XtraBars.BarCheckItem()
        Me.mnuPanelAlatiVisible = New DevExpress.XtraBars.BarCheckItem()
        Me.mnuPanelArtikliVisible = New DevExpress.XtraBars.BarCheckItem()
        Me.mnuPanelDonjiVisible = New DevExpress.XtraBars.BarCheckItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.ArtikliDokPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GCArtikli = New DevExpress.XtraGrid.GridControl()
        Me.cm_GridArtikli = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_ArtikalInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.gvArtikli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKC_SIFRA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENASA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_POS_APOTEKACIJENABEZ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_BOJA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AlatiDokPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarIzmjeni = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarParametri = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarPrint = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarReklamirani = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarProvjeraArtikla = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarTestPrintera = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarPresjekStanja = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarKrajDana = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarUMemoriju = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarIzMemorije = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarRezimNefisk = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarIzPredracuna = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarAdmin = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarRazmjena = New DevExpress.XtraNavBar.NavBarItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.UnosDokPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer2 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.btnLyonessReminder = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPreracunPopusta = New DevExpress.XtraEditors.SimpleButton()
        Me.lblRaspolozivo = New DevExpress.XtraEditors.LabelControl()
        Me.lblPreostaloDug = New DevExpress.XtraEditors.LabelControl()
        Me.BarKodWingman = New DevExpress.XtraEditors.TextEdit()
        Me.txtRecept = New DevExpress.XtraEditors.TextEdit()
        Me.lblRecept = New DevExpress.XtraEditors.LabelControl()
        Me.chkKolicina = New DevExpress.XtraEditors.CheckEdit()
        Me.LookUpKomercijalist = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblKomercijalist = New DevExpress.XtraEditors.LabelControl()
        Me.cePopust = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPopust = New DevExpress.XtraEditors.LabelControl()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.txtKupac = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKupac = New DevExpress.XtraEditors.LabelControl()
        Me.lblKupac = New DevExpress.XtraEditors.LabelControl()
        Me.DonjiDokPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer3 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.lblKusur = New DevExpress.XtraEditors.LabelControl()
        Me.GaugeControl1 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.DigiatlIznos = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.IzmjenaDokPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer5 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.ceIznos2 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblIznos2 = New DevExpress.XtraEditors.LabelControl()
        Me.cePopust2 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPopust2 = New DevExpress.XtraEditors.LabelControl()
        Me.ceCijena2 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblCijena2 = New DevExpress.XtraEditors.LabelControl()
        Me.ceKolicina2 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKolicina2 = New DevExpress.XtraEditors.LabelControl()
        Me.PlacanjePanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer4 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.lblZbir = New DevExpress.XtraEditors.LabelControl()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.cm_GridProdaje = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_ArtikalInfo2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.gView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZMARZAV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZPOREZV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTRACUNICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_POS_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_UNESENIBARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POS_PRINTORDER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POS_UDIOZAVODA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SERBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POS_DOKTOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_DODATNIOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.KomPort = New System.IO.Ports.SerialPort(Me.components)
        Me.KomPortBar = New System.IO.Ports.SerialPort(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ArtikliDokPanel.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.GCArtikli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm_GridArtikli.SuspendLayout()
        CType(Me.gvArtikli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AlatiDokPanel.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UnosDokPanel.SuspendLayout()
        Me.ControlContainer2.SuspendLayout()
        CType(Me.BarKodWingman.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRecept.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpKomercijalist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DonjiDokPanel.SuspendLayout()
        Me.ControlContainer3.SuspendLayout()
        CType(Me.DigiatlIznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IzmjenaDokPanel.SuspendLayout()
        Me.ControlContainer5.SuspendLayout()
        CType(Me.ceIznos2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopust2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijena2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlacanjePanel.SuspendLayout()
        Me.ControlContainer4.SuspendLayout()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm_GridProdaje.SuspendLayout()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.ImageList2
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuOsnovni, Me.btnIzmjeni, Me.btnParametri, Me.btnPrint, Me.btnPrintZ, Me.btnReklamirani, Me.btnPrintX, Me.btnProvjeraArtikla, Me.btnTestPrintera, Me.btnNefiskalniRezim, Me.btnIzlaz, Me.mnuPaneli, Me.mnuPanelUnosVisible, Me.mnuPanelAlatiVisible, Me.mnuPanelArtikliVisible, Me.mnuPanelDonjiVisible, Me.btnSnimiIzgled, Me.btnVratiIzgled, Me.btnUMemoriju, Me.btnIzMemorije, Me.btnIzPredracuna, Me.btnUplate})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 30
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuOsnovni), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPaneli)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'mnuOsnovni
        '
        Me.mnuOsnovni.Caption = "meniI"
        Me.mnuOsnovni.Id = 0
        Me.mnuOsnovni.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnIzmjeni), New DevExpress.XtraBars.LinkPersistInfo(Me.btnParametri), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.btnReklamirani), New DevExpress.XtraBars.LinkPersistInfo(Me.btnProvjeraArtikla), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTestPrintera), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintX, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintZ), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUMemoriju), New DevExpress.XtraBars.LinkPersistInfo(Me.btnIzMemorije), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNefiskalniRezim), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnIzPredracuna), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVratiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUplate), New DevExpress.XtraBars.LinkPersistInfo(Me.btnIzlaz, True)})
        Me.mnuOsnovni.Name = "mnuOsnovni"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Caption = "btnIzmjeni"
        Me.btnIzmjeni.Id = 8
        Me.btnIzmjeni.ImageOptions.ImageIndex = 1
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.ShortcutKeyDisplayString = "F1"
        '
        'btnParametri
        '
        Me.btnParametri.Caption = "btnParametri"
        Me.btnParametri.Id = 9
        Me.btnParametri.ImageOptions.ImageIndex = 4
        Me.btnParametri.Name = "btnParametri"
        Me.btnParametri.ShortcutKeyDisplayString = "F2"
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "btnPrint"
        Me.btnPrint.Id = 10
        Me.btnPrint.ImageOptions.ImageIndex = 5
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.ShortcutKeyDisplayString = "F3"
        '
        'btnReklamirani
        '
        Me.btnReklamirani.Caption = "btnReklamirani"
        Me.btnReklamirani.Id = 12
        Me.btnReklamirani.ImageOptions.ImageIndex = 6
        Me.btnReklamirani.Name = "btnReklamirani"
        Me.btnReklamirani.ShortcutKeyDisplayString = "F4"
        '
        'btnProvjeraArtikla
        '
        Me.btnProvjeraArtikla.Caption = "btnProvjeraArtikla"
        Me.btnProvjeraArtikla.Id = 14
        Me.btnProvjeraArtikla.ImageOptions.ImageIndex = 0
        Me.btnProvjeraArtikla.Name = "btnProvjeraArtikla"
        Me.btnProvjeraArtikla.ShortcutKeyDisplayString = "F5"
        '
        'btnTestPrintera
        '
        Me.btnTestPrintera.Caption = "btnTestPrintera"
        Me.btnTestPrintera.Id = 15
        Me.btnTestPrintera.ImageOptions.ImageIndex = 12
        Me.btnTestPrintera.Name = "btnTestPrintera"
        Me.btnTestPrintera.ShortcutKeyDisplayString = "Ctrl+T"
        '
        'btnPrintX
        '
        Me.btnPrintX.Caption = "btnPrintX"
        Me.btnPrintX.Id = 13
        Me.btnPrintX.ImageOptions.ImageIndex = 7
        Me.btnPrintX.Name = "btnPrintX"
        '
        'btnPrintZ
        '
        Me.btnPrintZ.Caption = "btnPrintZ"
        Me.btnPrintZ.Id = 11
        Me.btnPrintZ.ImageOptions.ImageIndex = 8
        Me.btnPrintZ.Name = "btnPrintZ"
        '
        'btnUMemoriju
        '
        Me.btnUMemoriju.Caption = "btnUMemoriju"
        Me.btnUMemoriju.Id = 26
        Me.btnUMemoriju.ImageOptions.Image = CType(resources.GetObject("btnUMemoriju.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUMemoriju.ImageOptions.LargeImage = CType(resources.GetObject("btnUMemoriju.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnUMemoriju.Name = "btnUMemoriju"
        Me.btnUMemoriju.ShortcutKeyDisplayString = "F8"
        '
        'btnIzMemorije
        '
        Me.btnIzMemorije.Caption = "btnIzMemorije"
        Me.btnIzMemorije.Id = 27
        Me.btnIzMemorije.ImageOptions.Image = CType(resources.GetObject("btnIzMemorije.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIzMemorije.ImageOptions.LargeImage = CType(resources.GetObject("btnIzMemorije.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnIzMemorije.Name = "btnIzMemorije"
        Me.btnIzMemorije.ShortcutKeyDisplayString = "F9"
        '
        'btnNefiskalniRezim
        '
        Me.btnNefiskalniRezim.Caption = "btnNefiskalniRezim"
        Me.btnNefiskalniRezim.Id = 16
        Me.btnNefiskalniRezim.ImageOptions.ImageIndex = 2
        Me.btnNefiskalniRezim.Name = "btnNefiskalniRezim"
        Me.btnNefiskalniRezim.ShortcutKeyDisplayString = "F10"
        '
        'btnSnimiIzgled
        '
        Me.btnSnimiIzgled.Caption = "btnSnimiIzgled"
        Me.btnSnimiIzgled.Id = 24
        Me.btnSnimiIzgled.ImageOptions.ImageIndex = 13
        Me.btnSnimiIzgled.Name = "btnSnimiIzgled"
        '
        'btnIzPredracuna
        '
        Me.btnIzPredracuna.Caption = "btnIzPredracuna"
        Me.btnIzPredracuna.Id = 28
        Me.btnIzPredracuna.ImageOptions.Image = CType(resources.GetObject("btnIzPredracuna.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIzPredracuna.Name = "btnIzPredracuna"
        Me.btnIzPredracuna.ShortcutKeyDisplayString = "F11"
        '
        'btnVratiIzgled
        '
        Me.btnVratiIzgled.Caption = "btnVratiIzgled"
        Me.btnVratiIzgled.Id = BROJODSTAMPANIHCONST
        Me.btnVratiIzgled.ImageOptions.ImageIndex = 14
        Me.btnVratiIzgled.Name = "btnVratiIzgled"
        '
        'btnUplate
        '
        Me.btnUplate.Caption = "btnUplate"
        Me.btnUplate.Id = 29
        Me.btnUplate.ImageOptions.Image = CType(resources.GetObject("btnUplate.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUplate.Name = "btnUplate"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Caption = "btnIzlaz"
        Me.btnIzlaz.Id = 17
        Me.btnIzlaz.ImageOptions.ImageIndex = 11
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.ShortcutKeyDisplayString = "Ctrl+X"
        '
        'mnuPaneli
        '
        Me.mnuPaneli.Caption = "Paneli"
        Me.mnuPaneli.Id = 18
        Me.mnuPaneli.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPanelUnosVisible), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPanelAlatiVisible), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPanelArtikliVisible), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPanelDonjiVisible)})
        Me.mnuPaneli.Name = "mnuPaneli"
        '
        'mnuPanelUnosVisible
        '
        Me.mnuPanelUnosVisible.BindableChecked = True
        Me.mnuPanelUnosVisible.Caption = "mnuPanelUnosVisible"
        Me.mnuPanelUnosVisible.Checked = True
        Me.mnuPanelUnosVisible.Id = 19
        Me.mnuPanelUnosVisible.Name = "mnuPanelUnosVisible"
        '
        'mnuPanelAlatiVisible
        '
        Me.mnuPanelAlatiVisible.BindableChecked = True
        Me.mnuPanelAlatiVisible.Caption = "mnuPanelAlatiVisible"
        Me.mnuPanelAlatiVisible.Checked = True
        Me.mnuPanelAlatiVisible.Id = 20
        Me.mnuPanelAlatiVisible.Name = "mnuPanelAlatiVisible"
        '
        'mnuPanelArtikliVisible
        '
        Me.mnuPanelArtikliVisible.BindableChecked = True
        Me.mnuPanelArtikliVisible.Caption = "mnuPanelArtikliVisible"
        Me.mnuPanelArtikliVisible.Checked = True
        Me.mnuPanelArtikliVisible.Id = 21
        Me.mnuPanelArtikliVisible.Name = "mnuPanelArtikliVisible"
        '
        'mnuPanelDonjiVisible
        '
        Me.mnuPanelDonjiVisible.BindableChecked = True
        Me.mnuPanelDonjiVisible.Caption = "mnuPanelDonjiVisible"
        Me.mnuPanelDonjiVisible.Checked = True
        Me.mnuPanelDonjiVisible.Id = 23
        Me.mnuPanelDonjiVisible.Name = "mnuPanelDonjiVisible"
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "VS2010"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PaintStyleName = "Skin"
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.barDockControlTop.Size = New System.Drawing.Size(1075, 22)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 665)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1075, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 22)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 643)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1075, 22)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 643)
        '
        'DockManager1
        '
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.DockingOptions.HidePanelsImmediately = DevExpress.XtraBars.Docking.Helpers.HidePanelsImmediatelyMode.ByMouse
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.ArtikliDokPanel, Me.AlatiDokPanel, Me.UnosDokPanel, Me.DonjiDokPanel, Me.IzmjenaDokPanel, Me.PlacanjePanel})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'ArtikliDokPanel
        '
        Me.ArtikliDokPanel.Controls.Add(Me.ControlContainer1)
        Me.ArtikliDokPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.ArtikliDokPanel.FloatSize = New System.Drawing.Size(284, 261)
        Me.ArtikliDokPanel.ID = New System.Guid("bf0ea7da-d365-4b0f-ad50-1fdd22bdd314")
        Me.ArtikliDokPanel.ImageOptions.Image = CType(resources.GetObject("ArtikliDokPanel.ImageOptions.Image"), System.Drawing.Image)
        Me.ArtikliDokPanel.Location = New System.Drawing.Point(497, 22)
        Me.ArtikliDokPanel.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ArtikliDokPanel.Name = "ArtikliDokPanel"
        Me.ArtikliDokPanel.Options.AllowDockBottom = False
        Me.ArtikliDokPanel.Options.AllowDockFill = False
        Me.ArtikliDokPanel.Options.AllowDockTop = False
        Me.ArtikliDokPanel.Options.AllowFloating = False
        Me.ArtikliDokPanel.Options.FloatOnDblClick = False
        Me.ArtikliDokPanel.Options.ShowMaximizeButton = False
        Me.ArtikliDokPanel.OriginalSize = New System.Drawing.Size(352, 200)
        Me.ArtikliDokPanel.Size = New System.Drawing.Size(352, 643)
        Me.ArtikliDokPanel.Text = "artIkLi"
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.GCArtikli)
        Me.ControlContainer1.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(345, 616)
        Me.ControlContainer1.TabIndex = 0
        '
        'GCArtikli
        '
        Me.GCArtikli.ContextMenuStrip = Me.cm_GridArtikli
        Me.GCArtikli.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCArtikli.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCArtikli.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GCArtikli.Location = New System.Drawing.Point(0, 0)
        Me.GCArtikli.MainView = Me.gvArtikli
        Me.GCArtikli.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCArtikli.Name = "GCArtikli"
        Me.GCArtikli.Size = New System.Drawing.Size(345, 616)
        Me.GCArtikli.TabIndex = 1
        Me.GCArtikli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvArtikli})
        '
        'cm_GridArtikli
        '
        Me.cm_GridArtikli.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cm_GridArtikli.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_ArtikalInfo})
        Me.cm_GridArtikli.Name = "cm_GridArtikli"
        Me.cm_GridArtikli.Size = New System.Drawing.Size(156, 30)
        '
        'cm_ArtikalInfo
        '
        Me.cm_ArtikalInfo.Image = CType(resources.GetObject("cm_ArtikalInfo.Image"), System.Drawing.Image)
        Me.cm_ArtikalInfo.Name = "cm_ArtikalInfo"
        Me.cm_ArtikalInfo.Size = New System.Drawing.Size(155, 26)
        Me.cm_ArtikalInfo.Text = "cm_ArtikalInfo"
        '
        'gvArtikli
        '
        Me.gvArtikli.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gvArtikli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKC_SIFRA2, Me.colART_NAZIV2, Me.colART_KATBR2, Me.colSKC_CIJENASA2, Me.colSKC_POS_APOTEKACIJENABEZ2, Me.colAGP_BOJA2})
        Me.gvArtikli.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvArtikli.GridControl = Me.GCArtikli
        Me.gvArtikli.Name = "gvArtikli"
        Me.gvArtikli.OptionsBehavior.FocusLeaveOnTab = True
        Me.gvArtikli.OptionsBehavior.ReadOnly = True
        Me.gvArtikli.OptionsCustomization.AllowGroup = False
        Me.gvArtikli.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvArtikli.OptionsFind.FindDelay = 250
        Me.gvArtikli.OptionsFind.ShowClearButton = False
        Me.gvArtikli.OptionsFind.ShowCloseButton = False
        Me.gvArtikli.OptionsFind.ShowFindButton = False
        Me.gvArtikli.OptionsNavigation.UseTabKey = False
        Me.gvArtikli.OptionsView.ShowAutoFilterRow = True
        Me.gvArtikli.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvArtikli.OptionsView.ShowGroupPanel = False
        Me.gvArtikli.OptionsView.ShowIndicator = False
        '
        'colSKC_SIFRA2
        '
        Me.colSKC_SIFRA2.FieldName = "SKC_SIFRA"
        Me.colSKC_SIFRA2.Name = "colSKC_SIFRA2"
        Me.colSKC_SIFRA2.OptionsColumn.AllowEdit = False
        Me.colSKC_SIFRA2.OptionsColumn.AllowFocus = False
        Me.colSKC_SIFRA2.OptionsColumn.FixedWidth = True
        Me.colSKC_SIFRA2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKC_SIFRA2.Visible = True
        Me.colSKC_SIFRA2.VisibleIndex = 0
        '
        'colART_NAZIV2
        '
        Me.colART_NAZIV2.FieldName = "ART_NAZIV"
        Me.colART_NAZIV2.Name = "colART_NAZIV2"
        Me.colART_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colART_NAZIV2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_NAZIV2.Visible = True
        Me.colART_NAZIV2.VisibleIndex = 1
        Me.colART_NAZIV2.Width = 171
        '
        'colART_KATBR2
        '
        Me.colART_KATBR2.FieldName = "ART_KATBR"
        Me.colART_KATBR2.Name = "colART_KATBR2"
        Me.colART_KATBR2.OptionsColumn.AllowEdit = False
        Me.colART_KATBR2.OptionsColumn.AllowFocus = False
        Me.colART_KATBR2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colART_KATBR2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_KATBR2.Visible = True
        Me.colART_KATBR2.VisibleIndex = 2
        '
        'colSKC_CIJENASA2
        '
        Me.colSKC_CIJENASA2.AppearanceHeader.Options.UseTextOptions = True
        Me.colSKC_CIJENASA2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSKC_CIJENASA2.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENASA2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENASA2.FieldName = "SKC_CIJENASA"
        Me.colSKC_CIJENASA2.Name = "colSKC_CIJENASA2"
        Me.colSKC_CIJENASA2.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENASA2.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENASA2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKC_CIJENASA2.Visible = True
        Me.colSKC_CIJENASA2.VisibleIndex = 3
        '
        'colSKC_POS_APOTEKACIJENABEZ2
        '
        Me.colSKC_POS_APOTEKACIJENABEZ2.DisplayFormat.FormatString = "n2"
        Me.colSKC_POS_APOTEKACIJENABEZ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_POS_APOTEKACIJENABEZ2.FieldName = "SKC_POS_APOTEKACIJENABEZ"
        Me.colSKC_POS_APOTEKACIJENABEZ2.Name = "colSKC_POS_APOTEKACIJENABEZ2"
        Me.colSKC_POS_APOTEKACIJENABEZ2.OptionsColumn.AllowEdit = False
        Me.colSKC_POS_APOTEKACIJENABEZ2.OptionsColumn.AllowFocus = False
        Me.colSKC_POS_APOTEKACIJENABEZ2.Visible = True
        Me.colSKC_POS_APOTEKACIJENABEZ2.VisibleIndex = 4
        '
        'colAGP_BOJA2
        '
        Me.colAGP_BOJA2.FieldName = "AGP_BOJA"
        Me.colAGP_BOJA2.Name = "colAGP_BOJA2"
        Me.colAGP_BOJA2.OptionsColumn.AllowEdit = False
        Me.colAGP_BOJA2.OptionsColumn.AllowFocus = False
        Me.colAGP_BOJA2.OptionsColumn.ShowInCustomizationForm = False
        '
        'AlatiDokPanel
        '
        Me.AlatiDokPanel.Controls.Add(Me.DockPanel1_Container)
        Me.AlatiDokPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.AlatiDokPanel.ID = New System.Guid("00c51613-199e-47ca-96d0-2a9a7b8c233d")
        Me.AlatiDokPanel.ImageOptions.Image = CType(resources.GetObject("AlatiDokPanel.ImageOptions.Image"), System.Drawing.Image)
        Me.AlatiDokPanel.Location = New System.Drawing.Point(0, 22)
        Me.AlatiDokPanel.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.AlatiDokPanel.Name = "AlatiDokPanel"
        Me.AlatiDokPanel.Options.AllowDockBottom = False
        Me.AlatiDokPanel.Options.AllowDockFill = False
        Me.AlatiDokPanel.Options.AllowDockTop = False
        Me.AlatiDokPanel.Options.AllowFloating = False
        Me.AlatiDokPanel.Options.FloatOnDblClick = False
        Me.AlatiDokPanel.Options.ShowMaximizeButton = False
        Me.AlatiDokPanel.OriginalSize = New System.Drawing.Size(160, 200)
        Me.AlatiDokPanel.Size = New System.Drawing.Size(160, 643)
        Me.AlatiDokPanel.Text = "aLatI"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 24)
        Me.DockPanel1_Container.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(153, 616)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavBarGroup2})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBarIzmjeni, Me.NavBarParametri, Me.NavBarPrint, Me.NavBarReklamirani, Me.NavBarProvjeraArtikla, Me.NavBarPresjekStanja, Me.NavBarKrajDana, Me.NavBarTestPrintera, Me.NavBarUMemoriju, Me.NavBarRezimNefisk, Me.NavBarIzMemorije, Me.NavBarIzPredracuna, Me.NavBarRazmjena, Me.NavBarAdmin})
        Me.NavBarControl1.LargeImages = Me.ImageList1
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.LookAndFeel.SkinName = "VS2010"
        Me.NavBarControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NavBarControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 153
        Me.NavBarControl1.ShowHintInterval = 500
        Me.NavBarControl1.Size = New System.Drawing.Size(153, 616)
        Me.NavBarControl1.SmallImages = Me.ImageList2
        Me.NavBarControl1.TabIndex = 0
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Office 2007 Blue")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "raCunI"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsText
        Me.NavBarGroup1.ImageOptions.LargeImageIndex = 9
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarIzmjeni), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarParametri), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarPrint), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarReklamirani), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarProvjeraArtikla), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarTestPrintera)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'NavBarIzmjeni
        '
        Me.NavBarIzmjeni.Caption = "izmJeni"
        Me.NavBarIzmjeni.Enabled = False
        Me.NavBarIzmjeni.ImageOptions.LargeImageIndex = 1
        Me.NavBarIzmjeni.ImageOptions.SmallImageIndex = 1
        Me.NavBarIzmjeni.Name = "NavBarIzmjeni"
        '
        'NavBarParametri
        '
        Me.NavBarParametri.Caption = "paraMetrI"
        Me.NavBarParametri.ImageOptions.LargeImageIndex = 4
        Me.NavBarParametri.ImageOptions.SmallImageIndex = 4
        Me.NavBarParametri.Name = "NavBarParametri"
        '
        'NavBarPrint
        '
        Me.NavBarPrint.Caption = "prIntaj"
        Me.NavBarPrint.Enabled = False
        Me.NavBarPrint.ImageOptions.LargeImageIndex = 5
        Me.NavBarPrint.ImageOptions.SmallImageIndex = 5
        Me.NavBarPrint.Name = "NavBarPrint"
        '
        'NavBarReklamirani
        '
        Me.NavBarReklamirani.Caption = "reKlamirani"
        Me.NavBarReklamirani.ImageOptions.LargeImageIndex = 6
        Me.NavBarReklamirani.ImageOptions.SmallImageIndex = 6
        Me.NavBarReklamirani.Name = "NavBarReklamirani"
        '
        'NavBarProvjeraArtikla
        '
        Me.NavBarProvjeraArtikla.Caption = "provJera ArtiKla"
        Me.NavBarProvjeraArtikla.ImageOptions.LargeImageIndex = 0
        Me.NavBarProvjeraArtikla.ImageOptions.SmallImageIndex = 0
        Me.NavBarProvjeraArtikla.Name = "NavBarProvjeraArtikla"
        '
        'NavBarTestPrintera
        '
        Me.NavBarTestPrintera.Caption = "test PriNteRA"
        Me.NavBarTestPrintera.ImageOptions.LargeImageIndex = 12
        Me.NavBarTestPrintera.ImageOptions.SmallImageIndex = 12
        Me.NavBarTestPrintera.Name = "NavBarTestPrintera"
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "adMInisTracija"
        Me.NavBarGroup2.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsText
        Me.NavBarGroup2.ImageOptions.LargeImageIndex = 10
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarPresjekStanja), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarKrajDana), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarUMemoriju), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarIzMemorije), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarRezimNefisk), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarIzPredracuna), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarAdmin), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarRazmjena)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        Me.NavBarGroup2.TopVisibleLinkIndex = 2
        '
        'NavBarPresjekStanja
        '
        Me.NavBarPresjekStanja.Caption = "preSjeK staNja"
        Me.NavBarPresjekStanja.ImageOptions.LargeImageIndex = 7
        Me.NavBarPresjekStanja.ImageOptions.SmallImageIndex = 7
        Me.NavBarPresjekStanja.Name = "NavBarPresjekStanja"
        '
        'NavBarKrajDana
        '
        Me.NavBarKrajDana.Caption = "krAj daNa"
        Me.NavBarKrajDana.ImageOptions.LargeImageIndex = 8
        Me.NavBarKrajDana.ImageOptions.SmallImageIndex = 8
        Me.NavBarKrajDana.Name = "NavBarKrajDana"
        '
        'NavBarUMemoriju
        '
        Me.NavBarUMemoriju.Caption = "NavBarUMemoriju"
        Me.NavBarUMemoriju.ImageOptions.LargeImage = CType(resources.GetObject("NavBarUMemoriju.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBarUMemoriju.Name = "NavBarUMemoriju"
        '
        'NavBarIzMemorije
        '
        Me.NavBarIzMemorije.Caption = "NavBarIzMemorije"
        Me.NavBarIzMemorije.ImageOptions.LargeImage = CType(resources.GetObject("NavBarIzMemorije.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.NavBarIzMemorije.Name = "NavBarIzMemorije"
        '
        'NavBarRezimNefisk
        '
        Me.NavBarRezimNefisk.Caption = "nefiskalnI ReZim"
        Me.NavBarRezimNefisk.ImageOptions.LargeImageIndex = 2
        Me.NavBarRezimNefisk.ImageOptions.SmallImageIndex = 2
        Me.NavBarRezimNefisk.Name = "NavBarRezimNefisk"
        '
        'NavBarIzPredracuna
        '
        Me.NavBarIzPredracuna.Caption = "IzPredracuna"
        Me.NavBarIzPredracuna.ImageOptions.LargeImageIndex = 15
        Me.NavBarIzPredracuna.ImageOptions.SmallImageIndex = 15
        Me.NavBarIzPredracuna.Name = "NavBarIzPredracuna"
        '
        'NavBarAdmin
        '
        Me.NavBarAdmin.Caption = "Poslovodja"
        Me.NavBarAdmin.ImageOptions.LargeImageIndex = 17
        Me.NavBarAdmin.ImageOptions.SmallImageIndex = 17
        Me.NavBarAdmin.Name = "NavBarAdmin"
        '
        'NavBarRazmjena
        '
        Me.NavBarRazmjena.Caption = "raZmjeNa"
        Me.NavBarRazmjena.ImageOptions.LargeImageIndex = 16
        Me.NavBarRazmjena.ImageOptions.SmallImageIndex = 16
        Me.NavBarRazmjena.Name = "NavBarRazmjena"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "ArtikalInfo32.png")
        Me.ImageList1.Images.SetKeyName(1, "Izmjeni32.png")
        Me.ImageList1.Images.SetKeyName(2, "NefiskalniRezim_32.png")
        Me.ImageList1.Images.SetKeyName(3, "NefiskalniRezim_Ukljucen_32.png")
        Me.ImageList1.Images.SetKeyName(4, "Parametri32.png")
        Me.ImageList1.Images.SetKeyName(5, "printer_32.png")
        Me.ImageList1.Images.SetKeyName(6, "printer_Reklamirani_32.png")
        Me.ImageList1.Images.SetKeyName(7, "PresjekStanja_32.png")
        Me.ImageList1.Images.SetKeyName(8, "DnevniIzvjestaj_32.png")
        Me.ImageList1.Images.SetKeyName(9, "invoice_32.png")
        Me.ImageList1.Images.SetKeyName(10, "Alat_32.png")
        Me.ImageList1.Images.SetKeyName(11, "Izlaz32.png")
        Me.ImageList1.Images.SetKeyName(12, "TestPrintera32.png")
        Me.ImageList1.Images.SetKeyName(13, "save_32.png")
        Me.ImageList1.Images.SetKeyName(14, "restore_32.png")
        Me.ImageList1.Images.SetKeyName(15, "arrow_right_32.png")
        Me.ImageList1.Images.SetKeyName(16, "Razmjena32.png")
        Me.ImageList1.Images.SetKeyName(17, "Korisnik_lock32.png")
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "ArtikalInfo16.png")
        Me.ImageList2.Images.SetKeyName(1, "Izmjeni16.png")
        Me.ImageList2.Images.SetKeyName(2, "NefiskalniRezim_16.png")
        Me.ImageList2.Images.SetKeyName(3, "NefiskalniRezim_Ukljucen_16.png")
        Me.ImageList2.Images.SetKeyName(4, "Parametri_16.png")
        Me.ImageList2.Images.SetKeyName(5, "printer_16.png")
        Me.ImageList2.Images.SetKeyName(6, "printer_reklamirani_16.png")
        Me.ImageList2.Images.SetKeyName(7, "PresjekStanja_16.png")
        Me.ImageList2.Images.SetKeyName(8, "DnevniIzvjestaj_16.png")
        Me.ImageList2.Images.SetKeyName(9, "invoice_16.png")
        Me.ImageList2.Images.SetKeyName(10, "Alat_16.png")
        Me.ImageList2.Images.SetKeyName(11, "Izlaz16.png")
        Me.ImageList2.Images.SetKeyName(12, "TestPrintera16.png")
        Me.ImageList2.Images.SetKeyName(13, "save_16.png")
        Me.ImageList2.Images.SetKeyName(14, "restore_16.png")
        Me.ImageList2.Images.SetKeyName(15, "arrow_right_16.png")
        Me.ImageList2.Images.SetKeyName(16, "Razmjena16.png")
        Me.ImageList2.Images.SetKeyName(17, "Korisnik_lock16.png")
        '
        'UnosDokPanel
        '
        Me.UnosDokPanel.Controls.Add(Me.ControlContainer2)
        Me.UnosDokPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.UnosDokPanel.ID = New System.Guid("e115a0f0-7e5d-42ff-8026-728497d91c15")
        Me.UnosDokPanel.ImageOptions.Image = CType(resources.GetObject("UnosDokPanel.ImageOptions.Image"), System.Drawing.Image)
        Me.UnosDokPanel.Location = New System.Drawing.Point(160, 22)
        Me.UnosDokPanel.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.UnosDokPanel.Name = "UnosDokPanel"
        Me.UnosDokPanel.Options.AllowDockAsTabbedDocument = False
        Me.UnosDokPanel.Options.AllowDockBottom = False
        Me.UnosDokPanel.Options.AllowDockFill = False
        Me.UnosDokPanel.Options.AllowDockLeft = False
        Me.UnosDokPanel.Options.AllowDockRight = False
        Me.UnosDokPanel.Options.AllowFloating = False
        Me.UnosDokPanel.Options.FloatOnDblClick = False
        Me.UnosDokPanel.Options.ShowAutoHideButton = False
        Me.UnosDokPanel.Options.ShowCloseButton = False
        Me.UnosDokPanel.Options.ShowMaximizeButton = False
        Me.UnosDokPanel.OriginalSize = New System.Drawing.Size(200, 185)
        Me.UnosDokPanel.Size = New System.Drawing.Size(563, 185)
        Me.UnosDokPanel.Text = "racuN"
        '
        'ControlContainer2
        '
        Me.ControlContainer2.Controls.Add(Me.btnLyonessReminder)
        Me.ControlContainer2.Controls.Add(Me.btnPreracunPopusta)
        Me.ControlContainer2.Controls.Add(Me.lblRaspolozivo)
        Me.ControlContainer2.Controls.Add(Me.lblPreostaloDug)
        Me.ControlContainer2.Controls.Add(Me.BarKodWingman)
        Me.ControlContainer2.Controls.Add(Me.txtRecept)
        Me.ControlContainer2.Controls.Add(Me.lblRecept)
        Me.ControlContainer2.Controls.Add(Me.chkKolicina)
        Me.ControlContainer2.Controls.Add(Me.LookUpKomercijalist)
        Me.ControlContainer2.Controls.Add(Me.lblKomercijalist)
        Me.ControlContainer2.Controls.Add(Me.cePopust)
        Me.ControlContainer2.Controls.Add(Me.lblPopust)
        Me.ControlContainer2.Controls.Add(Me.ceKolicina)
        Me.ControlContainer2.Controls.Add(Me.lblKolicina)
        Me.ControlContainer2.Controls.Add(Me.txtSifra)
        Me.ControlContainer2.Controls.Add(Me.lbnSifra)
        Me.ControlContainer2.Controls.Add(Me.txtKupac)
        Me.ControlContainer2.Controls.Add(Me.lblSifra)
        Me.ControlContainer2.Controls.Add(Me.lbnKupac)
        Me.ControlContainer2.Controls.Add(Me.lblKupac)
        Me.ControlContainer2.Location = New System.Drawing.Point(3, 24)
        Me.ControlContainer2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ControlContainer2.Name = "ControlContainer2"
        Me.ControlContainer2.Size = New System.Drawing.Size(557, 157)
        Me.ControlContainer2.TabIndex = 0
        '
        'btnLyonessReminder
        '
        Me.btnLyonessReminder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLyonessReminder.Appearance.BackColor = System.Drawing.Color.White
        Me.btnLyonessReminder.Appearance.BackColor2 = System.Drawing.Color.LightYellow
        Me.btnLyonessReminder.Appearance.BorderColor = System.Drawing.Color.LightYellow
        Me.btnLyonessReminder.Appearance.Options.UseBackColor = True
        Me.btnLyonessReminder.Appearance.Options.UseBorderColor = True
        Me.btnLyonessReminder.ImageOptions.Image = CType(resources.GetObject("btnLyonessReminder.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLyonessReminder.Location = New System.Drawing.Point(412, 97)
        Me.btnLyonessReminder.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnLyonessReminder.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnLyonessReminder.Name = "btnLyonessReminder"
        Me.btnLyonessReminder.Size = New System.Drawing.Size(126, 23)
        Me.btnLyonessReminder.TabIndex = 44
        Me.btnLyonessReminder.Text = "Cashback Kartica"
        '
        'btnPreracunPopusta
        '
        Me.btnPreracunPopusta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreracunPopusta.Appearance.BackColor = System.Drawing.Color.LawnGreen
        Me.btnPreracunPopusta.Appearance.BackColor2 = System.Drawing.Color.SpringGreen
        Me.btnPreracunPopusta.Appearance.BorderColor = System.Drawing.Color.LawnGreen
        Me.btnPreracunPopusta.Appearance.Options.UseBackColor = True
        Me.btnPreracunPopusta.Appearance.Options.UseBorderColor = True
        Me.btnPreracunPopusta.ImageOptions.Image = CType(resources.GetObject("btnPreracunPopusta.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPreracunPopusta.Location = New System.Drawing.Point(412, 124)
        Me.btnPreracunPopusta.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.btnPreracunPopusta.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnPreracunPopusta.Name = "btnPreracunPopusta"
        Me.btnPreracunPopusta.Size = New System.Drawing.Size(126, 23)
        Me.btnPreracunPopusta.TabIndex = 43
        Me.btnPreracunPopusta.Text = "Preračun popusta"
        Me.btnPreracunPopusta.Visible = False
        '
        'lblRaspolozivo
        '
        Me.lblRaspolozivo.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblRaspolozivo.Appearance.Options.UseBackColor = True
        Me.lblRaspolozivo.Location = New System.Drawing.Point(451, 41)
        Me.lblRaspolozivo.Name = "lblRaspolozivo"
        Me.lblRaspolozivo.Size = New System.Drawing.Size(67, 13)
        Me.lblRaspolozivo.TabIndex = 42
        Me.lblRaspolozivo.Text = "lblRaspolozivo"
        Me.lblRaspolozivo.Visible = False
        '
        'lblPreostaloDug
        '
        Me.lblPreostaloDug.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPreostaloDug.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPreostaloDug.Appearance.Options.UseFont = True
        Me.lblPreostaloDug.Appearance.Options.UseTextOptions = True
        Me.lblPreostaloDug.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPreostaloDug.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPreostaloDug.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPreostaloDug.Location = New System.Drawing.Point(324, 9)
        Me.lblPreostaloDug.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblPreostaloDug.Name = "lblPreostaloDug"
        Me.lblPreostaloDug.Size = New System.Drawing.Size(214, 23)
        Me.lblPreostaloDug.TabIndex = 17
        Me.lblPreostaloDug.Text = "lblPreostaloDug"
        '
        'BarKodWingman
        '
        Me.BarKodWingman.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BarKodWingman.Location = New System.Drawing.Point(352, 130)
        Me.BarKodWingman.MenuManager = Me.BarManager1
        Me.BarKodWingman.Name = "BarKodWingman"
        Me.BarKodWingman.Size = New System.Drawing.Size(54, 20)
        Me.BarKodWingman.TabIndex = 41
        '
        'txtRecept
        '
        Me.txtRecept.EnterMoveNextControl = True
        Me.txtRecept.Location = New System.Drawing.Point(389, 70)
        Me.txtRecept.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtRecept.Name = "txtRecept"
        Me.txtRecept.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRecept.Properties.Appearance.Options.UseFont = True
        Me.txtRecept.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.txtRecept.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRecept.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRecept.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtRecept.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRecept.Properties.MaxLength = 13
        Me.txtRecept.Size = New System.Drawing.Size(148, 26)
        Me.txtRecept.TabIndex = 4
        Me.txtRecept.Tag = ""
        Me.txtRecept.Visible = False
        '
        'lblRecept
        '
        Me.lblRecept.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRecept.Appearance.Options.UseFont = True
        Me.lblRecept.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRecept.Location = New System.Drawing.Point(268, 105)
        Me.lblRecept.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblRecept.Name = "lblRecept"
        Me.lblRecept.Size = New System.Drawing.Size(64, 19)
        Me.lblRecept.TabIndex = 3
        Me.lblRecept.Text = "lblRecept"
        Me.lblRecept.Visible = False
        '
        'chkKolicina
        '
        Me.chkKolicina.EnterMoveNextControl = True
        Me.chkKolicina.Location = New System.Drawing.Point(258, 71)
        Me.chkKolicina.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chkKolicina.Name = "chkKolicina"
        Me.chkKolicina.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkKolicina.Properties.Appearance.Options.UseFont = True
        Me.chkKolicina.Properties.Caption = "chkKolicina"
        Me.chkKolicina.Size = New System.Drawing.Size(188, 24)
        Me.chkKolicina.TabIndex = 40
        '
        'LookUpKomercijalist
        '
        Me.LookUpKomercijalist.EnterMoveNextControl = True
        Me.LookUpKomercijalist.Location = New System.Drawing.Point(104, 133)
        Me.LookUpKomercijalist.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LookUpKomercijalist.Name = "LookUpKomercijalist"
        Me.LookUpKomercijalist.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpKomercijalist.Properties.Appearance.Options.UseFont = True
        Me.LookUpKomercijalist.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.LookUpKomercijalist.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpKomercijalist.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpKomercijalist.Properties.DropDownRows = 10
        Me.LookUpKomercijalist.Properties.NullText = ""
        Me.LookUpKomercijalist.Properties.ShowFooter = False
        Me.LookUpKomercijalist.Properties.ShowHeader = False
        Me.LookUpKomercijalist.Size = New System.Drawing.Size(256, 20)
        Me.LookUpKomercijalist.TabIndex = 14
        '
        'lblKomercijalist
        '
        Me.lblKomercijalist.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKomercijalist.Appearance.Options.UseFont = True
        Me.lblKomercijalist.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKomercijalist.Location = New System.Drawing.Point(14, 136)
        Me.lblKomercijalist.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblKomercijalist.Name = "lblKomercijalist"
        Me.lblKomercijalist.Size = New System.Drawing.Size(77, 14)
        Me.lblKomercijalist.TabIndex = 12
        Me.lblKomercijalist.Text = "lblKomercijalist"
        '
        'cePopust
        '
        Me.cePopust.EnterMoveNextControl = True
        Me.cePopust.Location = New System.Drawing.Point(104, 102)
        Me.cePopust.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cePopust.Name = "cePopust"
        Me.cePopust.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cePopust.Properties.Appearance.Options.UseFont = True
        Me.cePopust.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.cePopust.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cePopust.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopust.Properties.AppearanceFocused.Options.UseFont = True
        Me.cePopust.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopust.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopust.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust.Properties.EditFormat.FormatString = "n2"
        Me.cePopust.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust.Properties.Mask.EditMask = "n2"
        Me.cePopust.Size = New System.Drawing.Size(148, 26)
        Me.cePopust.TabIndex = 11
        '
        'lblPopust
        '
        Me.lblPopust.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPopust.Appearance.Options.UseFont = True
        Me.lblPopust.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPopust.Location = New System.Drawing.Point(14, 105)
        Me.lblPopust.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblPopust.Name = "lblPopust"
        Me.lblPopust.Size = New System.Drawing.Size(65, 19)
        Me.lblPopust.TabIndex = 10
        Me.lblPopust.Text = "lblPopust"
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(104, 70)
        Me.ceKolicina.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ceKolicina.Name = "ceKolicina"
        Me.ceKolicina.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKolicina.Properties.Appearance.Options.UseFont = True
        Me.ceKolicina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.ceKolicina.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKolicina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicina.Properties.AppearanceFocused.Options.UseFont = True
        Me.ceKolicina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicina.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.Mask.EditMask = "n2"
        Me.ceKolicina.Size = New System.Drawing.Size(148, 26)
        Me.ceKolicina.TabIndex = 9
        '
        'lblKolicina
        '
        Me.lblKolicina.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKolicina.Appearance.Options.UseFont = True
        Me.lblKolicina.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKolicina.Location = New System.Drawing.Point(14, 73)
        Me.lblKolicina.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(71, 19)
        Me.lblKolicina.TabIndex = 8
        Me.lblKolicina.Text = "lblKolicina"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(104, 38)
        Me.txtSifra.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifra.Properties.Appearance.Options.UseFont = True
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.txtSifra.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 16
        Me.txtSifra.Size = New System.Drawing.Size(148, 26)
        Me.txtSifra.TabIndex = 6
        Me.txtSifra.Tag = ""
        '
        'lbnSifra
        '
        Me.lbnSifra.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnSifra.Appearance.Options.UseFont = True
        Me.lbnSifra.Location = New System.Drawing.Point(258, 41)
        Me.lbnSifra.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(54, 20)
        Me.lbnSifra.TabIndex = 7
        Me.lbnSifra.Text = "lbnSifra"
        '
        'txtKupac
        '
        Me.txtKupac.EnterMoveNextControl = True
        Me.txtKupac.Location = New System.Drawing.Point(104, 6)
        Me.txtKupac.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtKupac.Name = "txtKupac"
        Me.txtKupac.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKupac.Properties.Appearance.Options.UseFont = True
        Me.txtKupac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.txtKupac.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKupac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKupac.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtKupac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKupac.Properties.MaxLength = 22
        Me.txtKupac.Size = New System.Drawing.Size(148, 26)
        Me.txtKupac.TabIndex = 1
        Me.txtKupac.Tag = ""
        '
        'lblSifra
        '
        Me.lblSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSifra.Appearance.Options.UseFont = True
        Me.lblSifra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSifra.Location = New System.Drawing.Point(14, 41)
        Me.lblSifra.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(49, 19)
        Me.lblSifra.TabIndex = 5
        Me.lblSifra.Text = "lblSifra"
        '
        'lbnKupac
        '
        Me.lbnKupac.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKupac.Appearance.Options.UseFont = True
        Me.lbnKupac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKupac.Location = New System.Drawing.Point(258, 9)
        Me.lbnKupac.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lbnKupac.Name = "lbnKupac"
        Me.lbnKupac.Size = New System.Drawing.Size(66, 20)
        Me.lbnKupac.TabIndex = 2
        Me.lbnKupac.Text = "lbnKupac"
        '
        'lblKupac
        '
        Me.lblKupac.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKupac.Appearance.Options.UseFont = True
        Me.lblKupac.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKupac.Location = New System.Drawing.Point(14, 9)
        Me.lblKupac.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblKupac.Name = "lblKupac"
        Me.lblKupac.Size = New System.Drawing.Size(59, 19)
        Me.lblKupac.TabIndex = 0
        Me.lblKupac.Text = "lblKupac"
        '
        'DonjiDokPanel
        '
        Me.DonjiDokPanel.Controls.Add(Me.ControlContainer3)
        Me.DonjiDokPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        Me.DonjiDokPanel.FloatVertical = True
        Me.DonjiDokPanel.ID = New System.Guid("6c32494a-7f47-42bb-95cc-b94c42768dd9")
        Me.DonjiDokPanel.ImageOptions.Image = CType(resources.GetObject("DonjiDokPanel.ImageOptions.Image"), System.Drawing.Image)
        Me.DonjiDokPanel.Location = New System.Drawing.Point(160, 493)
        Me.DonjiDokPanel.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DonjiDokPanel.Name = "DonjiDokPanel"
        Me.DonjiDokPanel.Options.AllowDockAsTabbedDocument = False
        Me.DonjiDokPanel.Options.AllowDockFill = False
        Me.DonjiDokPanel.Options.AllowDockLeft = False
        Me.DonjiDokPanel.Options.AllowDockRight = False
        Me.DonjiDokPanel.Options.AllowDockTop = False
        Me.DonjiDokPanel.Options.AllowFloating = False
        Me.DonjiDokPanel.Options.FloatOnDblClick = False
        Me.DonjiDokPanel.Options.ShowAutoHideButton = False
        Me.DonjiDokPanel.Options.ShowCloseButton = False
        Me.DonjiDokPanel.Options.ShowMaximizeButton = False
        Me.DonjiDokPanel.OriginalSize = New System.Drawing.Size(200, 172)
        Me.DonjiDokPanel.Size = New System.Drawing.Size(563, 172)
        Me.DonjiDokPanel.Text = "racun panel"
        '
        'ControlContainer3
        '
        Me.ControlContainer3.Controls.Add(Me.lblKusur)
        Me.ControlContainer3.Controls.Add(Me.GaugeControl1)
        Me.ControlContainer3.Location = New System.Drawing.Point(3, BROJODSTAMPANIHCONST)
        Me.ControlContainer3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ControlContainer3.Name = "ControlContainer3"
        Me.ControlContainer3.Size = New System.Drawing.Size(557, 144)
        Me.ControlContainer3.TabIndex = 0
        '
        'lblKusur
        '
        Me.lblKusur.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKusur.Appearance.Options.UseFont = True
        Me.lblKusur.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKusur.Location = New System.Drawing.Point(14, 27)
        Me.lblKusur.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblKusur.Name = "lblKusur"
        Me.lblKusur.Size = New System.Drawing.Size(132, 39)
        Me.lblKusur.TabIndex = 43
        Me.lblKusur.Text = "lblKusur"
        Me.lblKusur.Visible = False
        '
        'GaugeControl1
        '
        Me.GaugeControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GaugeControl1.AutoLayout = False
        Me.GaugeControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GaugeControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GaugeControl1.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.DigiatlIznos})
        Me.GaugeControl1.Location = New System.Drawing.Point(143, 29)
        Me.GaugeControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GaugeControl1.Name = "GaugeControl1"
        Me.GaugeControl1.Size = New System.Drawing.Size(395, 113)
        Me.GaugeControl1.TabIndex = 0
        '
        'DigiatlIznos
        '
        Me.DigiatlIznos.AppearanceOff.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#34000000")
        Me.DigiatlIznos.AppearanceOn.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#7F93C6")
        Me.DigiatlIznos.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent() {Me.DigitalBackgroundLayerComponent1})
        Me.DigiatlIznos.Bounds = New System.Drawing.Rectangle(0, 6, 390, 102)
        Me.DigiatlIznos.DigitCount = 7
        Me.DigiatlIznos.Name = "DigiatlIznos"
        Me.DigiatlIznos.Padding = New DevExpress.XtraGauges.Core.Base.TextSpacing(26, 20, 26, 20)
        Me.DigiatlIznos.Text = "0.00"
        '
        'DigitalBackgroundLayerComponent1
        '
        Me.DigitalBackgroundLayerComponent1.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(361.7375!, 99.9625!)
        Me.DigitalBackgroundLayerComponent1.Name = "digitalBackgroundLayerComponent1"
        Me.DigitalBackgroundLayerComponent1.ShapeType = CType(BROJODSTAMPANIHCONST, DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType)
        Me.DigitalBackgroundLayerComponent1.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(26.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent1.ZOrder = 1000
        '
        'IzmjenaDokPanel
        '
        Me.IzmjenaDokPanel.Controls.Add(Me.ControlContainer5)
        Me.IzmjenaDokPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        Me.IzmjenaDokPanel.FloatSize = New System.Drawing.Size(284, 262)
        Me.IzmjenaDokPanel.ID = New System.Guid("c36bda95-1b5a-42a3-a7f8-862582c1b723")
        Me.IzmjenaDokPanel.Location = New System.Drawing.Point(160, 349)
        Me.IzmjenaDokPanel.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.IzmjenaDokPanel.Name = "IzmjenaDokPanel"
        Me.IzmjenaDokPanel.Options.AllowDockAsTabbedDocument = False
        Me.IzmjenaDokPanel.Options.AllowDockFill = False
        Me.IzmjenaDokPanel.Options.AllowDockLeft = False
        Me.IzmjenaDokPanel.Options.AllowDockRight = False
        Me.IzmjenaDokPanel.Options.AllowDockTop = False
        Me.IzmjenaDokPanel.Options.AllowFloating = False
        Me.IzmjenaDokPanel.Options.FloatOnDblClick = False
        Me.IzmjenaDokPanel.Options.ShowAutoHideButton = False
        Me.IzmjenaDokPanel.Options.ShowMaximizeButton = False
        Me.IzmjenaDokPanel.OriginalSize = New System.Drawing.Size(200, 144)
        Me.IzmjenaDokPanel.Size = New System.Drawing.Size(563, 144)
        Me.IzmjenaDokPanel.Text = "IzmjenaDokPanel"
        '
        'ControlContainer5
        '
        Me.ControlContainer5.Controls.Add(Me.ceIznos2)
        Me.ControlContainer5.Controls.Add(Me.lblIznos2)
        Me.ControlContainer5.Controls.Add(Me.cePopust2)
        Me.ControlContainer5.Controls.Add(Me.lblPopust2)
        Me.ControlContainer5.Controls.Add(Me.ceCijena2)
        Me.ControlContainer5.Controls.Add(Me.lblCijena2)
        Me.ControlContainer5.Controls.Add(Me.ceKolicina2)
        Me.ControlContainer5.Controls.Add(Me.lblKolicina2)
        Me.ControlContainer5.Location = New System.Drawing.Point(3, BROJODSTAMPANIHCONST)
        Me.ControlContainer5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ControlContainer5.Name = "ControlContainer5"
        Me.ControlContainer5.Size = New System.Drawing.Size(557, 116)
        Me.ControlContainer5.TabIndex = 0
        '
        'ceIznos2
        '
        Me.ceIznos2.EnterMoveNextControl = True
        Me.ceIznos2.Location = New System.Drawing.Point(100, 90)
        Me.ceIznos2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ceIznos2.Name = "ceIznos2"
        Me.ceIznos2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceIznos2.Properties.Appearance.Options.UseFont = True
        Me.ceIznos2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.ceIznos2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznos2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznos2.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznos2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos2.Properties.EditFormat.FormatString = "n2"
        Me.ceIznos2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos2.Properties.Mask.EditMask = "n2"
        Me.ceIznos2.Size = New System.Drawing.Size(148, 20)
        Me.ceIznos2.TabIndex = 22
        '
        'lblIznos2
        '
        Me.lblIznos2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIznos2.Appearance.Options.UseFont = True
        Me.lblIznos2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIznos2.Location = New System.Drawing.Point(14, 93)
        Me.lblIznos2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblIznos2.Name = "lblIznos2"
        Me.lblIznos2.Size = New System.Drawing.Size(46, 14)
        Me.lblIznos2.TabIndex = 6
        Me.lblIznos2.Text = "lblIznos2"
        '
        'cePopust2
        '
        Me.cePopust2.EnterMoveNextControl = True
        Me.cePopust2.Location = New System.Drawing.Point(100, 64)
        Me.cePopust2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cePopust2.Name = "cePopust2"
        Me.cePopust2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cePopust2.Properties.Appearance.Options.UseFont = True
        Me.cePopust2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.cePopust2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopust2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopust2.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopust2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust2.Properties.EditFormat.FormatString = "n2"
        Me.cePopust2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust2.Properties.Mask.EditMask = "n2"
        Me.cePopust2.Size = New System.Drawing.Size(148, 20)
        Me.cePopust2.TabIndex = 5
        '
        'lblPopust2
        '
        Me.lblPopust2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPopust2.Appearance.Options.UseFont = True
        Me.lblPopust2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPopust2.Location = New System.Drawing.Point(14, 67)
        Me.lblPopust2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblPopust2.Name = "lblPopust2"
        Me.lblPopust2.Size = New System.Drawing.Size(56, 14)
        Me.lblPopust2.TabIndex = 4
        Me.lblPopust2.Text = "lblPopust2"
        '
        'ceCijena2
        '
        Me.ceCijena2.EnterMoveNextControl = True
        Me.ceCijena2.Location = New System.Drawing.Point(100, 38)
        Me.ceCijena2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ceCijena2.Name = "ceCijena2"
        Me.ceCijena2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceCijena2.Properties.Appearance.Options.UseFont = True
        Me.ceCijena2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.ceCijena2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijena2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijena2.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijena2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena2.Properties.EditFormat.FormatString = "n2"
        Me.ceCijena2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena2.Properties.Mask.EditMask = "n2"
        Me.ceCijena2.Size = New System.Drawing.Size(148, 20)
        Me.ceCijena2.TabIndex = 3
        '
        'lblCijena2
        '
        Me.lblCijena2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCijena2.Appearance.Options.UseFont = True
        Me.lblCijena2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCijena2.Location = New System.Drawing.Point(14, 41)
        Me.lblCijena2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblCijena2.Name = "lblCijena2"
        Me.lblCijena2.Size = New System.Drawing.Size(50, 14)
        Me.lblCijena2.TabIndex = 2
        Me.lblCijena2.Text = "lblCijena2"
        '
        'ceKolicina2
        '
        Me.ceKolicina2.EnterMoveNextControl = True
        Me.ceKolicina2.Location = New System.Drawing.Point(100, 12)
        Me.ceKolicina2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ceKolicina2.Name = "ceKolicina2"
        Me.ceKolicina2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKolicina2.Properties.Appearance.Options.UseFont = True
        Me.ceKolicina2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.ceKolicina2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicina2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicina2.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicina2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina2.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicina2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina2.Properties.Mask.EditMask = "n2"
        Me.ceKolicina2.Size = New System.Drawing.Size(148, 20)
        Me.ceKolicina2.TabIndex = 1
        '
        'lblKolicina2
        '
        Me.lblKolicina2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKolicina2.Appearance.Options.UseFont = True
        Me.lblKolicina2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKolicina2.Location = New System.Drawing.Point(14, 15)
        Me.lblKolicina2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblKolicina2.Name = "lblKolicina2"
        Me.lblKolicina2.Size = New System.Drawing.Size(57, 14)
        Me.lblKolicina2.TabIndex = 0
        Me.lblKolicina2.Text = "lblKolicina2"
        '
        'PlacanjePanel
        '
        Me.PlacanjePanel.Controls.Add(Me.ControlContainer4)
        Me.PlacanjePanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.PlacanjePanel.FloatSize = New System.Drawing.Size(284, 261)
        Me.PlacanjePanel.ID = New System.Guid("2f22d5d5-0f49-4ed3-89f8-2eb338e92731")
        Me.PlacanjePanel.ImageOptions.Image = CType(resources.GetObject("PlacanjePanel.ImageOptions.Image"), System.Drawing.Image)
        Me.PlacanjePanel.Location = New System.Drawing.Point(497, 207)
        Me.PlacanjePanel.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PlacanjePanel.Name = "PlacanjePanel"
        Me.PlacanjePanel.Options.AllowDockFill = False
        Me.PlacanjePanel.Options.AllowDockTop = False
        Me.PlacanjePanel.Options.AllowFloating = False
        Me.PlacanjePanel.Options.FloatOnDblClick = False
        Me.PlacanjePanel.Options.ShowAutoHideButton = False
        Me.PlacanjePanel.Options.ShowCloseButton = False
        Me.PlacanjePanel.Options.ShowMaximizeButton = False
        Me.PlacanjePanel.OriginalSize = New System.Drawing.Size(226, 200)
        Me.PlacanjePanel.Size = New System.Drawing.Size(226, 142)
        Me.PlacanjePanel.Text = "Uplata"
        '
        'ControlContainer4
        '
        Me.ControlContainer4.AutoScroll = True
        Me.ControlContainer4.Controls.Add(Me.lblZbir)
        Me.ControlContainer4.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ControlContainer4.Name = "ControlContainer4"
        Me.ControlContainer4.Size = New System.Drawing.Size(219, 115)
        Me.ControlContainer4.TabIndex = 0
        '
        'lblZbir
        '
        Me.lblZbir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblZbir.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZbir.Appearance.Options.UseFont = True
        Me.lblZbir.Appearance.Options.UseTextOptions = True
        Me.lblZbir.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblZbir.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblZbir.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblZbir.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblZbir.Location = New System.Drawing.Point(97, 87)
        Me.lblZbir.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblZbir.Name = "lblZbir"
        Me.lblZbir.Size = New System.Drawing.Size(112, 21)
        Me.lblZbir.TabIndex = 42
        Me.lblZbir.Text = "lblZbir"
        '
        'GCC
        '
        Me.GCC.ContextMenuStrip = Me.cm_GridProdaje
        Me.GCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCC.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCC.Location = New System.Drawing.Point(160, 207)
        Me.GCC.MainView = Me.gView
        Me.GCC.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCC.MenuManager = Me.BarManager1
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(337, 142)
        Me.GCC.TabIndex = 6
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gView})
        '
        'cm_GridProdaje
        '
        Me.cm_GridProdaje.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cm_GridProdaje.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_ArtikalInfo2})
        Me.cm_GridProdaje.Name = "cm_GridProdaje"
        Me.cm_GridProdaje.Size = New System.Drawing.Size(162, 30)
        '
        'cm_ArtikalInfo2
        '
        Me.cm_ArtikalInfo2.Image = CType(resources.GetObject("cm_ArtikalInfo2.Image"), System.Drawing.Image)
        Me.cm_ArtikalInfo2.Name = "cm_ArtikalInfo2"
        Me.cm_ArtikalInfo2.Size = New System.Drawing.Size(161, 26)
        Me.cm_ArtikalInfo2.Text = "cm_ArtikalInfo2"
        '
        'gView
        '
        Me.gView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMZ_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colRMS_IZLAZ, Me.colRMS_NC, Me.colRMS_MARZA, Me.colRMS_VPC, Me.colRMS_POREZ, Me.colRMS_MPC, Me.colRMS_IZLAZNV, Me.colRMS_IZLAZMARZAV, Me.colRMS_IZLAZVPV, Me.colRMS_IZLAZPOREZV, Me.colRMS_IZLAZMPV, Me.colRMS_POPUSTPOS, Me.colRMS_TARIFA, Me.colRMS_POREZPOS, Me.colRMS_POPUSTV, Me.colRMS_POPUSTOPIS, Me.colRMS_POPUSTRACUNICA, Me.colART_POS_PLUKASE, Me.colART_JM, Me.colRMS_UNESENIBARKOD, Me.colRMS_POS_PRINTORDER, Me.colRMS_POS_UDIOZAVODA, Me.colRMS_SERBR, Me.colRMS_POS_DOKTOR, Me.colRMS_STATUS, Me.colRMS_DODATNIOPIS})
        Me.gView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gView.GridControl = Me.GCC
        Me.gView.Name = "gView"
        Me.gView.OptionsBehavior.FocusLeaveOnTab = True
        Me.gView.OptionsCustomization.AllowColumnMoving = False
        Me.gView.OptionsCustomization.AllowFilter = False
        Me.gView.OptionsCustomization.AllowGroup = False
        Me.gView.OptionsCustomization.AllowSort = False
        Me.gView.OptionsFind.AllowFindPanel = False
        Me.gView.OptionsFind.ShowClearButton = False
        Me.gView.OptionsFind.ShowCloseButton = False
        Me.gView.OptionsFind.ShowFindButton = False
        Me.gView.OptionsNavigation.UseTabKey = False
        Me.gView.OptionsSelection.MultiSelect = True
        Me.gView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gView.OptionsView.ShowGroupPanel = False
        Me.gView.OptionsView.ShowIndicator = False
        '
        'colRMS_ID
        '
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.MinWidth = 55
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 89
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsColumn.FixedWidth = True
        Me.colART_KATBR.Visible = True
        Me.colART_KATBR.VisibleIndex = 1
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.MinWidth = 80
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 2
        Me.colART_NAZIV.Width = 219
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
        Me.colRMS_IZLAZ.OptionsColumn.FixedWidth = True
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.VisibleIndex = 3
        Me.colRMS_IZLAZ.Width = 80
        '
        'colRMS_NC
        '
        Me.colRMS_NC.FieldName = "RMS_NC"
        Me.colRMS_NC.Name = "colRMS_NC"
        Me.colRMS_NC.OptionsColumn.AllowEdit = False
        Me.colRMS_NC.OptionsColumn.AllowFocus = False
        Me.colRMS_NC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_MARZA
        '
        Me.colRMS_MARZA.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA.Name = "colRMS_MARZA"
        Me.colRMS_MARZA.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA.OptionsColumn.AllowFocus = False
        Me.colRMS_MARZA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POREZ
        '
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZ.OptionsColumn.ShowInCustomizationForm = False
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
        Me.colRMS_MPC.OptionsColumn.FixedWidth = True
        Me.colRMS_MPC.Visible = True
        Me.colRMS_MPC.VisibleIndex = 4
        Me.colRMS_MPC.Width = 90
        '
        'colRMS_IZLAZNV
        '
        Me.colRMS_IZLAZNV.FieldName = "RMS_IZLAZNV"
        Me.colRMS_IZLAZNV.Name = "colRMS_IZLAZNV"
        Me.colRMS_IZLAZNV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZNV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZNV.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_IZLAZMARZAV
        '
        Me.colRMS_IZLAZMARZAV.FieldName = "RMS_IZLAZMARZAV"
        Me.colRMS_IZLAZMARZAV.Name = "colRMS_IZLAZMARZAV"
        Me.colRMS_IZLAZMARZAV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMARZAV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMARZAV.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_IZLAZVPV
        '
        Me.colRMS_IZLAZVPV.FieldName = "RMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.Name = "colRMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZVPV.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_IZLAZPOREZV
        '
        Me.colRMS_IZLAZPOREZV.FieldName = "RMS_IZLAZPOREZV"
        Me.colRMS_IZLAZPOREZV.Name = "colRMS_IZLAZPOREZV"
        Me.colRMS_IZLAZPOREZV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZPOREZV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZPOREZV.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_IZLAZMPV
        '
        Me.colRMS_IZLAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZMPV.FieldName = "RMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.Name = "colRMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMPV.OptionsColumn.FixedWidth = True
        Me.colRMS_IZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colRMS_IZLAZMPV.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colRMS_IZLAZMPV.Visible = True
        Me.colRMS_IZLAZMPV.VisibleIndex = 6
        Me.colRMS_IZLAZMPV.Width = 98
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
        Me.colRMS_POPUSTPOS.OptionsColumn.FixedWidth = True
        Me.colRMS_POPUSTPOS.Visible = True
        Me.colRMS_POPUSTPOS.VisibleIndex = 5
        Me.colRMS_POPUSTPOS.Width = 80
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POREZPOS
        '
        Me.colRMS_POREZPOS.FieldName = "RMS_POREZPOS"
        Me.colRMS_POREZPOS.Name = "colRMS_POREZPOS"
        Me.colRMS_POREZPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZPOS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POPUSTV
        '
        Me.colRMS_POPUSTV.FieldName = "RMS_POPUSTV"
        Me.colRMS_POPUSTV.Name = "colRMS_POPUSTV"
        Me.colRMS_POPUSTV.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTV.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTV.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POPUSTOPIS
        '
        Me.colRMS_POPUSTOPIS.FieldName = "RMS_POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.Name = "colRMS_POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTOPIS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTOPIS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POPUSTRACUNICA
        '
        Me.colRMS_POPUSTRACUNICA.FieldName = "RMS_POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.Name = "colRMS_POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colART_POS_PLUKASE
        '
        Me.colART_POS_PLUKASE.FieldName = "ART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.Name = "colART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colART_POS_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colART_POS_PLUKASE.OptionsColumn.ShowInCustomizationForm = False
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_UNESENIBARKOD
        '
        Me.colRMS_UNESENIBARKOD.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.Name = "colRMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POS_PRINTORDER
        '
        Me.colRMS_POS_PRINTORDER.FieldName = "RMS_POS_PRINTORDER"
        Me.colRMS_POS_PRINTORDER.Name = "colRMS_POS_PRINTORDER"
        Me.colRMS_POS_PRINTORDER.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_PRINTORDER.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_PRINTORDER.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POS_UDIOZAVODA
        '
        Me.colRMS_POS_UDIOZAVODA.FieldName = "RMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.Name = "colRMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_SERBR
        '
        Me.colRMS_SERBR.FieldName = "RMS_SERBR"
        Me.colRMS_SERBR.Name = "colRMS_SERBR"
        Me.colRMS_SERBR.OptionsColumn.AllowEdit = False
        Me.colRMS_SERBR.OptionsColumn.AllowFocus = False
        Me.colRMS_SERBR.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POS_DOKTOR
        '
        Me.colRMS_POS_DOKTOR.FieldName = "RMS_POS_DOKTOR"
        Me.colRMS_POS_DOKTOR.Name = "colRMS_POS_DOKTOR"
        Me.colRMS_POS_DOKTOR.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_DOKTOR.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_DOKTOR.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_STATUS
        '
        Me.colRMS_STATUS.FieldName = "RMS_STATUS"
        Me.colRMS_STATUS.Name = "colRMS_STATUS"
        Me.colRMS_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMS_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMS_STATUS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_DODATNIOPIS
        '
        Me.colRMS_DODATNIOPIS.FieldName = "RMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.Name = "colRMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowEdit = False
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowFocus = False
        Me.colRMS_DODATNIOPIS.OptionsColumn.ShowInCustomizationForm = False
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(720, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 1
        '
        'KomPort
        '
        Me.KomPort.DataBits = 7
        Me.KomPort.Handshake = System.IO.Ports.Handshake.XOnXOff
        '
        'POSForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1075, 665)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.IzmjenaDokPanel)
        Me.Controls.Add(Me.DonjiDokPanel)
        Me.Controls.Add(Me.UnosDokPanel)
        Me.Controls.Add(Me.AlatiDokPanel)
        Me.Controls.Add(Me.ArtikliDokPanel)
        Me.Controls.Add(Me.PlacanjePanel)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("POSForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1010, 545)
        Me.Name = "POSForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "POSForm"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ArtikliDokPanel.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        CType(Me.GCArtikli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm_GridArtikli.ResumeLayout(False)
        CType(Me.gvArtikli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AlatiDokPanel.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UnosDokPanel.ResumeLayout(False)
        Me.ControlContainer2.ResumeLayout(False)
        Me.ControlContainer2.PerformLayout()
        CType(Me.BarKodWingman.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRecept.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpKomercijalist.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DonjiDokPanel.ResumeLayout(False)
        Me.ControlContainer3.ResumeLayout(False)
        Me.ControlContainer3.PerformLayout()
        CType(Me.DigiatlIznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IzmjenaDokPanel.ResumeLayout(False)
        Me.ControlContainer5.ResumeLayout(False)
        Me.ControlContainer5.PerformLayout()
        CType(Me.ceIznos2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopust2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijena2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PlacanjePanel.ResumeLayout(False)
        Me.ControlContainer4.ResumeLayout(False)
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm_GridProdaje.ResumeLayout(False)
        CType(Me.gView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
