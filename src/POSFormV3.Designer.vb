Partial Class POSFormV3
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POSFormV3))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ImagesSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.barBtnIzmjeni = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnParametri = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnReklamirani = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnArtikalInfo = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnTestPrintera = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnPresjekStanja = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnDnevniIzvjestaj = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnUMemoriju = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnIzMemorije = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnNefiskalni = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnPredracuni = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnPoslovodja = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnRazmjena = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnUplateKredita = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnLyoness = New DevExpress.XtraBars.BarButtonItem()
        Me.barbtnKlubPotrosaca = New DevExpress.XtraBars.BarButtonItem()
        Me.ImagesLarge = New System.Windows.Forms.ImageList(Me.components)
        Me.rpPOS = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpgRacuni = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpgKartice = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.AdvGridView = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colRMS_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_MARZA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_POREZ = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_IZLAZNV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_IZLAZMARZAV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_IZLAZVPV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_IZLAZPOREZV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_POREZPOS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_POPUSTV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_POPUSTOPIS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_POPUSTRACUNICA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colART_POS_PLUKASE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_UNESENIBARKOD = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_POS_PRINTORDER = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_POS_UDIOZAVODA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_SERBR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_POS_DOKTOR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_STATUS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_DODATNIOPIS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRMS_IZLAZMPV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.txtKupac = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKupac = New DevExpress.XtraEditors.LabelControl()
        Me.lblKupac = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpKomercijalist = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblKomercijalist = New DevExpress.XtraEditors.LabelControl()
        Me.cePopust = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPopust = New DevExpress.XtraEditors.LabelControl()
        Me.pnlDigitron = New DevExpress.XtraEditors.PanelControl()
        Me.btnKlubPotrosaca = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLyoness = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKeyboard = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEnter = New DevExpress.XtraEditors.SimpleButton()
        Me.bZarez = New DevExpress.XtraEditors.SimpleButton()
        Me.bMinus = New DevExpress.XtraEditors.SimpleButton()
        Me.bDel = New DevExpress.XtraEditors.SimpleButton()
        Me.b0 = New DevExpress.XtraEditors.SimpleButton()
        Me.b3 = New DevExpress.XtraEditors.SimpleButton()
        Me.b2 = New DevExpress.XtraEditors.SimpleButton()
        Me.b1 = New DevExpress.XtraEditors.SimpleButton()
        Me.b6 = New DevExpress.XtraEditors.SimpleButton()
        Me.b5 = New DevExpress.XtraEditors.SimpleButton()
        Me.b4 = New DevExpress.XtraEditors.SimpleButton()
        Me.b9 = New DevExpress.XtraEditors.SimpleButton()
        Me.b8 = New DevExpress.XtraEditors.SimpleButton()
        Me.b7 = New DevExpress.XtraEditors.SimpleButton()
        Me.BarKodWingman = New DevExpress.XtraEditors.TextEdit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpKomercijalist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDigitron, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDigitron.SuspendLayout()
        CType(Me.BarKodWingman.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.AllowMinimizeRibbon = False
        Me.RibbonControl1.ButtonGroupsVertAlign = DevExpress.Utils.VertAlignment.Center
        Me.RibbonControl1.DrawGroupCaptions = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.ImagesSmall
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.RibbonControl1.SearchEditItem, Me.barBtnIzmjeni, Me.barbtnParametri, Me.barbtnPrint, Me.barbtnReklamirani, Me.barbtnArtikalInfo, Me.barbtnTestPrintera, Me.barbtnPresjekStanja, Me.barbtnDnevniIzvjestaj, Me.barbtnUMemoriju, Me.barbtnIzMemorije, Me.barbtnNefiskalni, Me.barbtnPredracuni, Me.barbtnPoslovodja, Me.barbtnRazmjena, Me.barbtnUplateKredita, Me.barbtnLyoness, Me.barbtnKlubPotrosaca})
        Me.RibbonControl1.LargeImages = Me.ImagesLarge
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RibbonControl1.MaxItemId = 13
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.OptionsMenuMinWidth = 385
        Me.RibbonControl1.OptionsPageCategories.ShowCaptions = False
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpPOS})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1269, 96)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'ImagesSmall
        '
        Me.ImagesSmall.ImageStream = CType(resources.GetObject("ImagesSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagesSmall.TransparentColor = System.Drawing.Color.Transparent
        Me.ImagesSmall.Images.SetKeyName(0, "NefiskalniRezim_16.png")
        Me.ImagesSmall.Images.SetKeyName(1, "NefiskalniRezim_Ukljucen_16.png")
        '
        'barBtnIzmjeni
        '
        Me.barBtnIzmjeni.Caption = "izmJENi"
        Me.barBtnIzmjeni.Id = 1
        Me.barBtnIzmjeni.ImageOptions.Image = CType(resources.GetObject("barBtnIzmjeni.ImageOptions.Image"), System.Drawing.Image)
        Me.barBtnIzmjeni.ImageOptions.LargeImage = CType(resources.GetObject("barBtnIzmjeni.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barBtnIzmjeni.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.barBtnIzmjeni.Name = "barBtnIzmjeni"
        '
        'barbtnParametri
        '
        Me.barbtnParametri.Caption = "paRaMEtrI"
        Me.barbtnParametri.Id = 2
        Me.barbtnParametri.ImageOptions.Image = CType(resources.GetObject("barbtnParametri.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnParametri.ImageOptions.LargeImage = CType(resources.GetObject("barbtnParametri.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnParametri.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.barbtnParametri.Name = "barbtnParametri"
        '
        'barbtnPrint
        '
        Me.barbtnPrint.Caption = "prINT"
        Me.barbtnPrint.Id = 3
        Me.barbtnPrint.ImageOptions.Image = CType(resources.GetObject("barbtnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnPrint.ImageOptions.LargeImage = CType(resources.GetObject("barbtnPrint.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnPrint.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.barbtnPrint.Name = "barbtnPrint"
        '
        'barbtnReklamirani
        '
        Me.barbtnReklamirani.Caption = "reKlaMIRanI"
        Me.barbtnReklamirani.Id = 4
        Me.barbtnReklamirani.ImageOptions.Image = CType(resources.GetObject("barbtnReklamirani.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnReklamirani.ImageOptions.LargeImage = CType(resources.GetObject("barbtnReklamirani.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnReklamirani.Name = "barbtnReklamirani"
        '
        'barbtnArtikalInfo
        '
        Me.barbtnArtikalInfo.Caption = "aRTIkal Info"
        Me.barbtnArtikalInfo.Id = 5
        Me.barbtnArtikalInfo.ImageOptions.Image = CType(resources.GetObject("barbtnArtikalInfo.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnArtikalInfo.ImageOptions.LargeImage = CType(resources.GetObject("barbtnArtikalInfo.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnArtikalInfo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.barbtnArtikalInfo.Name = "barbtnArtikalInfo"
        '
        'barbtnTestPrintera
        '
        Me.barbtnTestPrintera.Caption = "test"
        Me.barbtnTestPrintera.Id = 1
        Me.barbtnTestPrintera.ImageOptions.Image = CType(resources.GetObject("barbtnTestPrintera.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnTestPrintera.ImageOptions.LargeImage = CType(resources.GetObject("barbtnTestPrintera.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnTestPrintera.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys))
        Me.barbtnTestPrintera.Name = "barbtnTestPrintera"
        '
        'barbtnPresjekStanja
        '
        Me.barbtnPresjekStanja.Caption = "preSJEk"
        Me.barbtnPresjekStanja.Id = 2
        Me.barbtnPresjekStanja.ImageOptions.Image = CType(resources.GetObject("barbtnPresjekStanja.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnPresjekStanja.ImageOptions.LargeImage = CType(resources.GetObject("barbtnPresjekStanja.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnPresjekStanja.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys))
        Me.barbtnPresjekStanja.Name = "barbtnPresjekStanja"
        '
        'barbtnDnevniIzvjestaj
        '
        Me.barbtnDnevniIzvjestaj.Caption = "Dnevni"
        Me.barbtnDnevniIzvjestaj.Id = 3
        Me.barbtnDnevniIzvjestaj.ImageOptions.Image = CType(resources.GetObject("barbtnDnevniIzvjestaj.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnDnevniIzvjestaj.ImageOptions.LargeImage = CType(resources.GetObject("barbtnDnevniIzvjestaj.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnDnevniIzvjestaj.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys))
        Me.barbtnDnevniIzvjestaj.Name = "barbtnDnevniIzvjestaj"
        '
        'barbtnUMemoriju
        '
        Me.barbtnUMemoriju.Caption = "u memoR"
        Me.barbtnUMemoriju.Id = 4
        Me.barbtnUMemoriju.ImageOptions.Image = CType(resources.GetObject("barbtnUMemoriju.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnUMemoriju.ImageOptions.LargeImage = CType(resources.GetObject("barbtnUMemoriju.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnUMemoriju.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F8)
        Me.barbtnUMemoriju.Name = "barbtnUMemoriju"
        '
        'barbtnIzMemorije
        '
        Me.barbtnIzMemorije.Caption = "iz Memo"
        Me.barbtnIzMemorije.Id = 5
        Me.barbtnIzMemorije.ImageOptions.Image = CType(resources.GetObject("barbtnIzMemorije.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnIzMemorije.ImageOptions.LargeImage = CType(resources.GetObject("barbtnIzMemorije.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnIzMemorije.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F9)
        Me.barbtnIzMemorije.Name = "barbtnIzMemorije"
        '
        'barbtnNefiskalni
        '
        Me.barbtnNefiskalni.Caption = "neFisk"
        Me.barbtnNefiskalni.Id = 6
        Me.barbtnNefiskalni.ImageOptions.ImageIndex = 0
        Me.barbtnNefiskalni.ImageOptions.LargeImageIndex = 0
        Me.barbtnNefiskalni.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F10)
        Me.barbtnNefiskalni.Name = "barbtnNefiskalni"
        '
        'barbtnPredracuni
        '
        Me.barbtnPredracuni.Caption = "preDracun"
        Me.barbtnPredracuni.Id = 7
        Me.barbtnPredracuni.ImageOptions.Image = CType(resources.GetObject("barbtnPredracuni.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnPredracuni.ImageOptions.LargeImage = CType(resources.GetObject("barbtnPredracuni.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnPredracuni.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F11)
        Me.barbtnPredracuni.Name = "barbtnPredracuni"
        '
        'barbtnPoslovodja
        '
        Me.barbtnPoslovodja.Caption = "poslovoDJA"
        Me.barbtnPoslovodja.Id = 8
        Me.barbtnPoslovodja.ImageOptions.Image = CType(resources.GetObject("barbtnPoslovodja.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnPoslovodja.ImageOptions.LargeImage = CType(resources.GetObject("barbtnPoslovodja.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnPoslovodja.Name = "barbtnPoslovodja"
        '
        'barbtnRazmjena
        '
        Me.barbtnRazmjena.Caption = "razmjenA"
        Me.barbtnRazmjena.Id = 9
        Me.barbtnRazmjena.ImageOptions.Image = CType(resources.GetObject("barbtnRazmjena.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnRazmjena.ImageOptions.LargeImage = CType(resources.GetObject("barbtnRazmjena.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnRazmjena.Name = "barbtnRazmjena"
        '
        'barbtnUplateKredita
        '
        Me.barbtnUplateKredita.Caption = "krEditi"
        Me.barbtnUplateKredita.Id = 10
        Me.barbtnUplateKredita.ImageOptions.Image = CType(resources.GetObject("barbtnUplateKredita.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnUplateKredita.ImageOptions.LargeImage = CType(resources.GetObject("barbtnUplateKredita.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnUplateKredita.Name = "barbtnUplateKredita"
        '
        'barbtnLyoness
        '
        Me.barbtnLyoness.Caption = "lyones"
        Me.barbtnLyoness.Id = 11
        Me.barbtnLyoness.ImageOptions.Image = CType(resources.GetObject("barbtnLyoness.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnLyoness.ImageOptions.LargeImage = CType(resources.GetObject("barbtnLyoness.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnLyoness.Name = "barbtnLyoness"
        '
        'barbtnKlubPotrosaca
        '
        Me.barbtnKlubPotrosaca.Caption = "potrosaci"
        Me.barbtnKlubPotrosaca.Id = 12
        Me.barbtnKlubPotrosaca.ImageOptions.Image = CType(resources.GetObject("barbtnKlubPotrosaca.ImageOptions.Image"), System.Drawing.Image)
        Me.barbtnKlubPotrosaca.ImageOptions.LargeImage = CType(resources.GetObject("barbtnKlubPotrosaca.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.barbtnKlubPotrosaca.Name = "barbtnKlubPotrosaca"
        '
        'ImagesLarge
        '
        Me.ImagesLarge.ImageStream = CType(resources.GetObject("ImagesLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagesLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.ImagesLarge.Images.SetKeyName(0, "NefiskalniRezim_32.png")
        Me.ImagesLarge.Images.SetKeyName(1, "NefiskalniRezim_Ukljucen_32.png")
        '
        'rpPOS
        '
        Me.rpPOS.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgRacuni, Me.rpgKartice})
        Me.rpPOS.Name = "rpPOS"
        Me.rpPOS.Text = "RibbonPage1"
        '
        'rpgRacuni
        '
        Me.rpgRacuni.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgRacuni.ItemLinks.Add(Me.barBtnIzmjeni)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnParametri)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnPrint)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnReklamirani)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnArtikalInfo)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnTestPrintera)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnPresjekStanja)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnDnevniIzvjestaj)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnUMemoriju)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnIzMemorije)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnNefiskalni)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnUplateKredita)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnPredracuni)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnPoslovodja)
        Me.rpgRacuni.ItemLinks.Add(Me.barbtnRazmjena)
        Me.rpgRacuni.Name = "rpgRacuni"
        Me.rpgRacuni.State = DevExpress.XtraBars.Ribbon.RibbonPageGroupState.Expanded
        Me.rpgRacuni.Text = "RibbonPageGroup1"
        '
        'rpgKartice
        '
        Me.rpgKartice.ItemLinks.Add(Me.barbtnLyoness)
        Me.rpgKartice.ItemLinks.Add(Me.barbtnKlubPotrosaca)
        Me.rpgKartice.Name = "rpgKartice"
        Me.rpgKartice.Text = "kartice"
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCC.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GCC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GCC.Location = New System.Drawing.Point(5, 137)
        Me.GCC.MainView = Me.AdvGridView
        Me.GCC.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(504, 635)
        Me.GCC.TabIndex = 13
        Me.GCC.TabStop = False
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvGridView})
        '
        'AdvGridView
        '
        Me.AdvGridView.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1})
        Me.AdvGridView.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colRMS_ID, Me.colRMZ_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colRMS_IZLAZ, Me.colRMS_NC, Me.colRMS_MARZA, Me.colRMS_VPC, Me.colRMS_POREZ, Me.colRMS_MPC, Me.colRMS_IZLAZNV, Me.colRMS_IZLAZMARZAV, Me.colRMS_IZLAZVPV, Me.colRMS_IZLAZPOREZV, Me.colRMS_IZLAZMPV, Me.colRMS_POPUSTPOS, Me.colRMS_TARIFA, Me.colRMS_POREZPOS, Me.colRMS_POPUSTV, Me.colRMS_POPUSTOPIS, Me.colRMS_POPUSTRACUNICA, Me.colART_POS_PLUKASE, Me.colART_JM, Me.colRMS_UNESENIBARKOD, Me.colRMS_POS_PRINTORDER, Me.colRMS_POS_UDIOZAVODA, Me.colRMS_SERBR, Me.colRMS_POS_DOKTOR, Me.colRMS_STATUS, Me.colRMS_DODATNIOPIS})
        Me.AdvGridView.DetailHeight = 431
        Me.AdvGridView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.AdvGridView.GridControl = Me.GCC
        Me.AdvGridView.Name = "AdvGridView"
        Me.AdvGridView.OptionsBehavior.FocusLeaveOnTab = True
        Me.AdvGridView.OptionsCustomization.AllowBandMoving = False
        Me.AdvGridView.OptionsCustomization.AllowColumnMoving = False
        Me.AdvGridView.OptionsCustomization.AllowFilter = False
        Me.AdvGridView.OptionsCustomization.AllowGroup = False
        Me.AdvGridView.OptionsCustomization.AllowQuickHideColumns = False
        Me.AdvGridView.OptionsCustomization.AllowSort = False
        Me.AdvGridView.OptionsCustomization.ShowBandsInCustomizationForm = False
        Me.AdvGridView.OptionsFilter.AllowColumnMRUFilterList = False
        Me.AdvGridView.OptionsFilter.AllowFilterEditor = False
        Me.AdvGridView.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.AdvGridView.OptionsFilter.AllowMRUFilterList = False
        Me.AdvGridView.OptionsFind.AllowFindPanel = False
        Me.AdvGridView.OptionsFind.ShowClearButton = False
        Me.AdvGridView.OptionsFind.ShowCloseButton = False
        Me.AdvGridView.OptionsFind.ShowFindButton = False
        Me.AdvGridView.OptionsMenu.EnableGroupPanelMenu = False
        Me.AdvGridView.OptionsNavigation.UseTabKey = False
        Me.AdvGridView.OptionsSelection.MultiSelect = True
        Me.AdvGridView.OptionsView.ColumnAutoWidth = True
        Me.AdvGridView.OptionsView.EnableAppearanceEvenRow = True
        Me.AdvGridView.OptionsView.EnableAppearanceOddRow = True
        Me.AdvGridView.OptionsView.ShowBands = False
        Me.AdvGridView.OptionsView.ShowDetailButtons = False
        Me.AdvGridView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.AdvGridView.OptionsView.ShowGroupExpandCollapseButtons = False
        Me.AdvGridView.OptionsView.ShowGroupPanel = False
        Me.AdvGridView.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvGridView.OptionsView.ShowIndicator = False
        Me.AdvGridView.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvGridView.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "GridBand1"
        Me.GridBand1.Columns.Add(Me.colRMS_ID)
        Me.GridBand1.Columns.Add(Me.colRMZ_ID)
        Me.GridBand1.Columns.Add(Me.colRMS_SIFRA)
        Me.GridBand1.Columns.Add(Me.colART_KATBR)
        Me.GridBand1.Columns.Add(Me.colART_NAZIV)
        Me.GridBand1.Columns.Add(Me.colRMS_NC)
        Me.GridBand1.Columns.Add(Me.colRMS_MARZA)
        Me.GridBand1.Columns.Add(Me.colRMS_VPC)
        Me.GridBand1.Columns.Add(Me.colRMS_POREZ)
        Me.GridBand1.Columns.Add(Me.colRMS_IZLAZNV)
        Me.GridBand1.Columns.Add(Me.colRMS_IZLAZMARZAV)
        Me.GridBand1.Columns.Add(Me.colRMS_IZLAZVPV)
        Me.GridBand1.Columns.Add(Me.colRMS_IZLAZPOREZV)
        Me.GridBand1.Columns.Add(Me.colRMS_TARIFA)
        Me.GridBand1.Columns.Add(Me.colRMS_POREZPOS)
        Me.GridBand1.Columns.Add(Me.colRMS_POPUSTV)
        Me.GridBand1.Columns.Add(Me.colRMS_POPUSTOPIS)
        Me.GridBand1.Columns.Add(Me.colRMS_POPUSTRACUNICA)
        Me.GridBand1.Columns.Add(Me.colART_POS_PLUKASE)
        Me.GridBand1.Columns.Add(Me.colART_JM)
        Me.GridBand1.Columns.Add(Me.colRMS_UNESENIBARKOD)
        Me.GridBand1.Columns.Add(Me.colRMS_POS_PRINTORDER)
        Me.GridBand1.Columns.Add(Me.colRMS_POS_UDIOZAVODA)
        Me.GridBand1.Columns.Add(Me.colRMS_SERBR)
        Me.GridBand1.Columns.Add(Me.colRMS_POS_DOKTOR)
        Me.GridBand1.Columns.Add(Me.colRMS_STATUS)
        Me.GridBand1.Columns.Add(Me.colRMS_DODATNIOPIS)
        Me.GridBand1.Columns.Add(Me.colRMS_IZLAZ)
        Me.GridBand1.Columns.Add(Me.colRMS_MPC)
        Me.GridBand1.Columns.Add(Me.colRMS_POPUSTPOS)
        Me.GridBand1.Columns.Add(Me.colRMS_IZLAZMPV)
        Me.GridBand1.MinWidth = 12
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.OptionsBand.ShowCaption = False
        Me.GridBand1.OptionsBand.ShowInCustomizationForm = False
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 479
        '
        'colRMS_ID
        '
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.MinWidth = 23
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_ID.Width = 87
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.MinWidth = 23
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_ID.Width = 87
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.colRMS_SIFRA.AppearanceCell.Options.UseFont = True
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.MinWidth = 64
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.Width = 110
        '
        'colART_KATBR
        '
        Me.colART_KATBR.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.colART_KATBR.AppearanceCell.Options.UseFont = True
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.MinWidth = 23
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsColumn.FixedWidth = True
        Me.colART_KATBR.Visible = True
        Me.colART_KATBR.Width = 87
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.colART_NAZIV.AppearanceCell.Options.UseFont = True
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.MinWidth = 93
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.Width = 282
        '
        'colRMS_NC
        '
        Me.colRMS_NC.FieldName = "RMS_NC"
        Me.colRMS_NC.MinWidth = 23
        Me.colRMS_NC.Name = "colRMS_NC"
        Me.colRMS_NC.OptionsColumn.AllowEdit = False
        Me.colRMS_NC.OptionsColumn.AllowFocus = False
        Me.colRMS_NC.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_NC.Width = 87
        '
        'colRMS_MARZA
        '
        Me.colRMS_MARZA.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA.MinWidth = 23
        Me.colRMS_MARZA.Name = "colRMS_MARZA"
        Me.colRMS_MARZA.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA.OptionsColumn.AllowFocus = False
        Me.colRMS_MARZA.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_MARZA.Width = 87
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.MinWidth = 23
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_VPC.Width = 87
        '
        'colRMS_POREZ
        '
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.MinWidth = 23
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZ.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_POREZ.Width = 87
        '
        'colRMS_IZLAZNV
        '
        Me.colRMS_IZLAZNV.FieldName = "RMS_IZLAZNV"
        Me.colRMS_IZLAZNV.MinWidth = 23
        Me.colRMS_IZLAZNV.Name = "colRMS_IZLAZNV"
        Me.colRMS_IZLAZNV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZNV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZNV.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_IZLAZNV.Width = 87
        '
        'colRMS_IZLAZMARZAV
        '
        Me.colRMS_IZLAZMARZAV.FieldName = "RMS_IZLAZMARZAV"
        Me.colRMS_IZLAZMARZAV.MinWidth = 23
        Me.colRMS_IZLAZMARZAV.Name = "colRMS_IZLAZMARZAV"
        Me.colRMS_IZLAZMARZAV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMARZAV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMARZAV.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_IZLAZMARZAV.Width = 87
        '
        'colRMS_IZLAZVPV
        '
        Me.colRMS_IZLAZVPV.FieldName = "RMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.MinWidth = 23
        Me.colRMS_IZLAZVPV.Name = "colRMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZVPV.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_IZLAZVPV.Width = 87
        '
        'colRMS_IZLAZPOREZV
        '
        Me.colRMS_IZLAZPOREZV.FieldName = "RMS_IZLAZPOREZV"
        Me.colRMS_IZLAZPOREZV.MinWidth = 23
        Me.colRMS_IZLAZPOREZV.Name = "colRMS_IZLAZPOREZV"
        Me.colRMS_IZLAZPOREZV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZPOREZV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZPOREZV.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_IZLAZPOREZV.Width = 87
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.MinWidth = 23
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_TARIFA.Width = 87
        '
        'colRMS_POREZPOS
        '
        Me.colRMS_POREZPOS.FieldName = "RMS_POREZPOS"
        Me.colRMS_POREZPOS.MinWidth = 23
        Me.colRMS_POREZPOS.Name = "colRMS_POREZPOS"
        Me.colRMS_POREZPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZPOS.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_POREZPOS.Width = 87
        '
        'colRMS_POPUSTV
        '
        Me.colRMS_POPUSTV.FieldName = "RMS_POPUSTV"
        Me.colRMS_POPUSTV.MinWidth = 23
        Me.colRMS_POPUSTV.Name = "colRMS_POPUSTV"
        Me.colRMS_POPUSTV.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTV.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTV.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_POPUSTV.Width = 87
        '
        'colRMS_POPUSTOPIS
        '
        Me.colRMS_POPUSTOPIS.FieldName = "RMS_POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.MinWidth = 23
        Me.colRMS_POPUSTOPIS.Name = "colRMS_POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTOPIS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTOPIS.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_POPUSTOPIS.Width = 87
        '
        'colRMS_POPUSTRACUNICA
        '
        Me.colRMS_POPUSTRACUNICA.FieldName = "RMS_POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.MinWidth = 23
        Me.colRMS_POPUSTRACUNICA.Name = "colRMS_POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_POPUSTRACUNICA.Width = 87
        '
        'colART_POS_PLUKASE
        '
        Me.colART_POS_PLUKASE.FieldName = "ART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.MinWidth = 23
        Me.colART_POS_PLUKASE.Name = "colART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colART_POS_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colART_POS_PLUKASE.OptionsColumn.ShowInCustomizationForm = False
        Me.colART_POS_PLUKASE.Width = 87
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.MinWidth = 23
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.ShowInCustomizationForm = False
        Me.colART_JM.Width = 87
        '
        'colRMS_UNESENIBARKOD
        '
        Me.colRMS_UNESENIBARKOD.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.MinWidth = 23
        Me.colRMS_UNESENIBARKOD.Name = "colRMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_UNESENIBARKOD.Width = 87
        '
        'colRMS_POS_PRINTORDER
        '
        Me.colRMS_POS_PRINTORDER.FieldName = "RMS_POS_PRINTORDER"
        Me.colRMS_POS_PRINTORDER.MinWidth = 23
        Me.colRMS_POS_PRINTORDER.Name = "colRMS_POS_PRINTORDER"
        Me.colRMS_POS_PRINTORDER.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_PRINTORDER.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_PRINTORDER.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_POS_PRINTORDER.Width = 87
        '
        'colRMS_POS_UDIOZAVODA
        '
        Me.colRMS_POS_UDIOZAVODA.FieldName = "RMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.MinWidth = 23
        Me.colRMS_POS_UDIOZAVODA.Name = "colRMS_POS_UDIOZAVODA"
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_UDIOZAVODA.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_POS_UDIOZAVODA.Width = 87
        '
        'colRMS_SERBR
        '
        Me.colRMS_SERBR.FieldName = "RMS_SERBR"
        Me.colRMS_SERBR.MinWidth = 23
        Me.colRMS_SERBR.Name = "colRMS_SERBR"
        Me.colRMS_SERBR.OptionsColumn.AllowEdit = False
        Me.colRMS_SERBR.OptionsColumn.AllowFocus = False
        Me.colRMS_SERBR.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_SERBR.Width = 87
        '
        'colRMS_POS_DOKTOR
        '
        Me.colRMS_POS_DOKTOR.FieldName = "RMS_POS_DOKTOR"
        Me.colRMS_POS_DOKTOR.MinWidth = 23
        Me.colRMS_POS_DOKTOR.Name = "colRMS_POS_DOKTOR"
        Me.colRMS_POS_DOKTOR.OptionsColumn.AllowEdit = False
        Me.colRMS_POS_DOKTOR.OptionsColumn.AllowFocus = False
        Me.colRMS_POS_DOKTOR.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_POS_DOKTOR.Width = 87
        '
        'colRMS_STATUS
        '
        Me.colRMS_STATUS.FieldName = "RMS_STATUS"
        Me.colRMS_STATUS.MinWidth = 23
        Me.colRMS_STATUS.Name = "colRMS_STATUS"
        Me.colRMS_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMS_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMS_STATUS.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_STATUS.Width = 87
        '
        'colRMS_DODATNIOPIS
        '
        Me.colRMS_DODATNIOPIS.FieldName = "RMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.MinWidth = 23
        Me.colRMS_DODATNIOPIS.Name = "colRMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowEdit = False
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowFocus = False
        Me.colRMS_DODATNIOPIS.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMS_DODATNIOPIS.Width = 87
        '
        'colRMS_IZLAZ
        '
        Me.colRMS_IZLAZ.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.colRMS_IZLAZ.AppearanceCell.Options.UseFont = True
        Me.colRMS_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZ.FieldName = "RMS_IZLAZ"
        Me.colRMS_IZLAZ.MinWidth = 23
        Me.colRMS_IZLAZ.Name = "colRMS_IZLAZ"
        Me.colRMS_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZ.OptionsColumn.FixedWidth = True
        Me.colRMS_IZLAZ.RowIndex = 1
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.Width = 93
        '
        'colRMS_MPC
        '
        Me.colRMS_MPC.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.colRMS_MPC.AppearanceCell.Options.UseFont = True
        Me.colRMS_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC.FieldName = "RMS_MPC"
        Me.colRMS_MPC.MinWidth = 23
        Me.colRMS_MPC.Name = "colRMS_MPC"
        Me.colRMS_MPC.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC.OptionsColumn.FixedWidth = True
        Me.colRMS_MPC.RowIndex = 1
        Me.colRMS_MPC.Visible = True
        Me.colRMS_MPC.Width = 105
        '
        'colRMS_POPUSTPOS
        '
        Me.colRMS_POPUSTPOS.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.colRMS_POPUSTPOS.AppearanceCell.Options.UseFont = True
        Me.colRMS_POPUSTPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.MinWidth = 23
        Me.colRMS_POPUSTPOS.Name = "colRMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTPOS.OptionsColumn.FixedWidth = True
        Me.colRMS_POPUSTPOS.RowIndex = 1
        Me.colRMS_POPUSTPOS.Visible = True
        Me.colRMS_POPUSTPOS.Width = 93
        '
        'colRMS_IZLAZMPV
        '
        Me.colRMS_IZLAZMPV.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.colRMS_IZLAZMPV.AppearanceCell.Options.UseFont = True
        Me.colRMS_IZLAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZMPV.FieldName = "RMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.MinWidth = 23
        Me.colRMS_IZLAZMPV.Name = "colRMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMPV.OptionsColumn.FixedWidth = True
        Me.colRMS_IZLAZMPV.RowIndex = 1
        Me.colRMS_IZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colRMS_IZLAZMPV.Visible = True
        Me.colRMS_IZLAZMPV.Width = 114
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(819, 151)
        Me.ceKolicina.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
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
        Me.ceKolicina.Size = New System.Drawing.Size(103, 30)
        Me.ceKolicina.TabIndex = 7
        Me.ceKolicina.Visible = False
        '
        'lblKolicina
        '
        Me.lblKolicina.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKolicina.Appearance.Options.UseFont = True
        Me.lblKolicina.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKolicina.Location = New System.Drawing.Point(714, 155)
        Me.lblKolicina.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(90, 24)
        Me.lblKolicina.TabIndex = 6
        Me.lblKolicina.Text = "lblKolicina"
        Me.lblKolicina.Visible = False
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(110, 102)
        Me.txtSifra.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifra.Properties.Appearance.Options.UseFont = True
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.txtSifra.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifra.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSifra.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 16
        Me.txtSifra.Size = New System.Drawing.Size(173, 30)
        Me.txtSifra.TabIndex = 4
        Me.txtSifra.Tag = ""
        '
        'lbnSifra
        '
        Me.lbnSifra.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnSifra.Appearance.Options.UseFont = True
        Me.lbnSifra.Location = New System.Drawing.Point(287, 106)
        Me.lbnSifra.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(66, 25)
        Me.lbnSifra.TabIndex = 5
        Me.lbnSifra.Text = "lbnSifra"
        '
        'txtKupac
        '
        Me.txtKupac.EnterMoveNextControl = True
        Me.txtKupac.Location = New System.Drawing.Point(818, 112)
        Me.txtKupac.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txtKupac.Name = "txtKupac"
        Me.txtKupac.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKupac.Properties.Appearance.Options.UseFont = True
        Me.txtKupac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.txtKupac.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKupac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKupac.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtKupac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKupac.Properties.MaxLength = 22
        Me.txtKupac.Size = New System.Drawing.Size(173, 30)
        Me.txtKupac.TabIndex = 1
        Me.txtKupac.Tag = ""
        Me.txtKupac.Visible = False
        '
        'lblSifra
        '
        Me.lblSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSifra.Appearance.Options.UseFont = True
        Me.lblSifra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSifra.Location = New System.Drawing.Point(5, 106)
        Me.lblSifra.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(61, 24)
        Me.lblSifra.TabIndex = 3
        Me.lblSifra.Text = "lblSifra"
        '
        'lbnKupac
        '
        Me.lbnKupac.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKupac.Appearance.Options.UseFont = True
        Me.lbnKupac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKupac.Location = New System.Drawing.Point(996, 114)
        Me.lbnKupac.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.lbnKupac.Name = "lbnKupac"
        Me.lbnKupac.Size = New System.Drawing.Size(83, 25)
        Me.lbnKupac.TabIndex = 2
        Me.lbnKupac.Text = "lbnKupac"
        Me.lbnKupac.Visible = False
        '
        'lblKupac
        '
        Me.lblKupac.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKupac.Appearance.Options.UseFont = True
        Me.lblKupac.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKupac.Location = New System.Drawing.Point(713, 116)
        Me.lblKupac.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.lblKupac.Name = "lblKupac"
        Me.lblKupac.Size = New System.Drawing.Size(75, 24)
        Me.lblKupac.TabIndex = 0
        Me.lblKupac.Text = "lblKupac"
        Me.lblKupac.Visible = False
        '
        'LookUpKomercijalist
        '
        Me.LookUpKomercijalist.EnterMoveNextControl = True
        Me.LookUpKomercijalist.Location = New System.Drawing.Point(831, 191)
        Me.LookUpKomercijalist.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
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
        Me.LookUpKomercijalist.Size = New System.Drawing.Size(129, 24)
        Me.LookUpKomercijalist.TabIndex = 12
        Me.LookUpKomercijalist.Visible = False
        '
        'lblKomercijalist
        '
        Me.lblKomercijalist.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKomercijalist.Appearance.Options.UseFont = True
        Me.lblKomercijalist.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblKomercijalist.Location = New System.Drawing.Point(724, 194)
        Me.lblKomercijalist.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.lblKomercijalist.Name = "lblKomercijalist"
        Me.lblKomercijalist.Size = New System.Drawing.Size(92, 18)
        Me.lblKomercijalist.TabIndex = 11
        Me.lblKomercijalist.Text = "lblKomercijalist"
        Me.lblKomercijalist.Visible = False
        '
        'cePopust
        '
        Me.cePopust.EnterMoveNextControl = True
        Me.cePopust.Location = New System.Drawing.Point(1100, 146)
        Me.cePopust.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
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
        Me.cePopust.Size = New System.Drawing.Size(71, 30)
        Me.cePopust.TabIndex = 10
        Me.cePopust.Visible = False
        '
        'lblPopust
        '
        Me.lblPopust.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPopust.Appearance.Options.UseFont = True
        Me.lblPopust.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPopust.Location = New System.Drawing.Point(996, 150)
        Me.lblPopust.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.lblPopust.Name = "lblPopust"
        Me.lblPopust.Size = New System.Drawing.Size(81, 24)
        Me.lblPopust.TabIndex = 9
        Me.lblPopust.Text = "lblPopust"
        Me.lblPopust.Visible = False
        '
        'pnlDigitron
        '
        Me.pnlDigitron.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlDigitron.Controls.Add(Me.btnKlubPotrosaca)
        Me.pnlDigitron.Controls.Add(Me.btnLyoness)
        Me.pnlDigitron.Controls.Add(Me.btnKeyboard)
        Me.pnlDigitron.Controls.Add(Me.btnEnter)
        Me.pnlDigitron.Controls.Add(Me.bZarez)
        Me.pnlDigitron.Controls.Add(Me.bMinus)
        Me.pnlDigitron.Controls.Add(Me.bDel)
        Me.pnlDigitron.Controls.Add(Me.b0)
        Me.pnlDigitron.Controls.Add(Me.b3)
        Me.pnlDigitron.Controls.Add(Me.b2)
        Me.pnlDigitron.Controls.Add(Me.b1)
        Me.pnlDigitron.Controls.Add(Me.b6)
        Me.pnlDigitron.Controls.Add(Me.b5)
        Me.pnlDigitron.Controls.Add(Me.b4)
        Me.pnlDigitron.Controls.Add(Me.b9)
        Me.pnlDigitron.Controls.Add(Me.b8)
        Me.pnlDigitron.Controls.Add(Me.b7)
        Me.pnlDigitron.Location = New System.Drawing.Point(513, 209)
        Me.pnlDigitron.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlDigitron.Name = "pnlDigitron"
        Me.pnlDigitron.Size = New System.Drawing.Size(341, 562)
        Me.pnlDigitron.TabIndex = 14
        '
        'btnKlubPotrosaca
        '
        Me.btnKlubPotrosaca.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKlubPotrosaca.ImageOptions.Image = CType(resources.GetObject("btnKlubPotrosaca.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKlubPotrosaca.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnKlubPotrosaca.Location = New System.Drawing.Point(169, 436)
        Me.btnKlubPotrosaca.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnKlubPotrosaca.Name = "btnKlubPotrosaca"
        Me.btnKlubPotrosaca.Size = New System.Drawing.Size(156, 79)
        Me.btnKlubPotrosaca.TabIndex = 21
        Me.btnKlubPotrosaca.Text = "Klub"
        '
        'btnLyoness
        '
        Me.btnLyoness.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLyoness.ImageOptions.Image = CType(resources.GetObject("btnLyoness.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLyoness.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnLyoness.Location = New System.Drawing.Point(6, 436)
        Me.btnLyoness.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnLyoness.Name = "btnLyoness"
        Me.btnLyoness.Size = New System.Drawing.Size(156, 79)
        Me.btnLyoness.TabIndex = 20
        Me.btnLyoness.Text = "Lyoness"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnKeyboard.Location = New System.Drawing.Point(5, 350)
        Me.btnKeyboard.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(156, 79)
        Me.btnKeyboard.TabIndex = 19
        Me.btnKeyboard.Text = "Key"
        '
        'btnEnter
        '
        Me.btnEnter.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnEnter.Appearance.Options.UseFont = True
        Me.btnEnter.Appearance.Options.UseTextOptions = True
        Me.btnEnter.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnEnter.Location = New System.Drawing.Point(250, 91)
        Me.btnEnter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Padding = New System.Windows.Forms.Padding(14, 0, 14, 0)
        Me.btnEnter.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEnter.Size = New System.Drawing.Size(75, 251)
        Me.btnEnter.TabIndex = 14
        Me.btnEnter.Text = "ENTER"
        '
        'bZarez
        '
        Me.bZarez.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.bZarez.Appearance.Options.UseFont = True
        Me.bZarez.Location = New System.Drawing.Point(168, 263)
        Me.bZarez.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bZarez.Name = "bZarez"
        Me.bZarez.Size = New System.Drawing.Size(75, 79)
        Me.bZarez.TabIndex = 12
        Me.bZarez.Text = "zarez"
        '
        'bMinus
        '
        Me.bMinus.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.bMinus.Appearance.Options.UseFont = True
        Me.bMinus.Location = New System.Drawing.Point(5, 263)
        Me.bMinus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bMinus.Name = "bMinus"
        Me.bMinus.Size = New System.Drawing.Size(75, 79)
        Me.bMinus.TabIndex = 10
        Me.bMinus.Text = "-"
        Me.bMinus.Visible = False
        '
        'bDel
        '
        Me.bDel.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.bDel.Appearance.Options.UseFont = True
        Me.bDel.Location = New System.Drawing.Point(250, 5)
        Me.bDel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bDel.Name = "bDel"
        Me.bDel.Size = New System.Drawing.Size(75, 79)
        Me.bDel.TabIndex = 13
        Me.bDel.Text = "DEL"
        '
        'b0
        '
        Me.b0.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b0.Appearance.Options.UseFont = True
        Me.b0.Location = New System.Drawing.Point(86, 263)
        Me.b0.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.b0.Name = "b0"
        Me.b0.Size = New System.Drawing.Size(75, 79)
        Me.b0.TabIndex = 11
        Me.b0.Text = "0"
        '
        'b3
        '
        Me.b3.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b3.Appearance.Options.UseFont = True
        Me.b3.Location = New System.Drawing.Point(168, 177)
        Me.b3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(75, 79)
        Me.b3.TabIndex = 9
        Me.b3.Text = "3"
        '
        'b2
        '
        Me.b2.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b2.Appearance.Options.UseFont = True
        Me.b2.Location = New System.Drawing.Point(86, 177)
        Me.b2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(75, 79)
        Me.b2.TabIndex = 8
        Me.b2.Text = "2"
        '
        'b1
        '
        Me.b1.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b1.Appearance.Options.UseFont = True
        Me.b1.Location = New System.Drawing.Point(5, 177)
        Me.b1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(75, 79)
        Me.b1.TabIndex = 7
        Me.b1.Text = "1"
        '
        'b6
        '
        Me.b6.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b6.Appearance.Options.UseFont = True
        Me.b6.Location = New System.Drawing.Point(168, 91)
        Me.b6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(75, 79)
        Me.b6.TabIndex = 6
        Me.b6.Text = "6"
        '
        'b5
        '
        Me.b5.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b5.Appearance.Options.UseFont = True
        Me.b5.Location = New System.Drawing.Point(86, 91)
        Me.b5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(75, 79)
        Me.b5.TabIndex = 5
        Me.b5.Text = "5"
        '
        'b4
        '
        Me.b4.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b4.Appearance.Options.UseFont = True
        Me.b4.Location = New System.Drawing.Point(5, 91)
        Me.b4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(75, 79)
        Me.b4.TabIndex = 4
        Me.b4.Text = "4"
        '
        'b9
        '
        Me.b9.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b9.Appearance.Options.UseFont = True
        Me.b9.Location = New System.Drawing.Point(168, 5)
        Me.b9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(75, 79)
        Me.b9.TabIndex = 3
        Me.b9.Text = "9"
        '
        'b8
        '
        Me.b8.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b8.Appearance.Options.UseFont = True
        Me.b8.Location = New System.Drawing.Point(86, 5)
        Me.b8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(75, 79)
        Me.b8.TabIndex = 2
        Me.b8.Text = "8"
        '
        'b7
        '
        Me.b7.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.b7.Appearance.Options.UseFont = True
        Me.b7.Location = New System.Drawing.Point(5, 5)
        Me.b7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(75, 79)
        Me.b7.TabIndex = 1
        Me.b7.Text = "7"
        '
        'BarKodWingman
        '
        Me.BarKodWingman.EnterMoveNextControl = True
        Me.BarKodWingman.Location = New System.Drawing.Point(435, 102)
        Me.BarKodWingman.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.BarKodWingman.Name = "BarKodWingman"
        Me.BarKodWingman.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BarKodWingman.Properties.Appearance.Options.UseFont = True
        Me.BarKodWingman.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Khaki
        Me.BarKodWingman.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BarKodWingman.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.BarKodWingman.Properties.AppearanceFocused.Options.UseFont = True
        Me.BarKodWingman.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BarKodWingman.Properties.MaxLength = 16
        Me.BarKodWingman.Size = New System.Drawing.Size(90, 30)
        Me.BarKodWingman.TabIndex = 8
        Me.BarKodWingman.Tag = ""
        '
        'POSFormV3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1269, 779)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.BarKodWingman)
        Me.Controls.Add(Me.pnlDigitron)
        Me.Controls.Add(Me.LookUpKomercijalist)
        Me.Controls.Add(Me.lblKomercijalist)
        Me.Controls.Add(Me.cePopust)
        Me.Controls.Add(Me.lblPopust)
        Me.Controls.Add(Me.ceKolicina)
        Me.Controls.Add(Me.lblKolicina)
        Me.Controls.Add(Me.txtSifra)
        Me.Controls.Add(Me.lbnSifra)
        Me.Controls.Add(Me.txtKupac)
        Me.Controls.Add(Me.lblSifra)
        Me.Controls.Add(Me.lbnKupac)
        Me.Controls.Add(Me.lblKupac)
        Me.Controls.Add(Me.RibbonControl1)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("POSFormV3.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Blueprint"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "POSFormV3"
        Me.ShowInTaskbar = False
        Me.Text = "POSFormV3"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpKomercijalist.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDigitron, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDigitron.ResumeLayout(False)
        CType(Me.BarKodWingman.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
