Imports LineWin
Partial Class ArtikliForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ArtikliForm))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_VRSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ARTVRSTANAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_MASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_MASABRUTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KALOPOSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GARANCIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_USLUGEPRIHOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAPREMINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_PROIZVID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProizvodjac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_UVOZNIK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUvoznik = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZEMLJAPORIJEKLA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDrzavaPorijekla = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_TROSARINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_PAKOVANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_DANITRAJANJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_DATUMPRIJAVE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_POS_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_AKTIVNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KAPACITETAMB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_CIJENAAMB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_INSTRUKCIJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_MARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_RANG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_KATEGORIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_BREND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ORGBROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_CARINSKATARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBARKODOVI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_FZO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_TEKDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PNL = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.lbnCarinskaTarifa = New DevExpress.XtraEditors.LabelControl()
        Me.txtCarinskaTarifa = New DevExpress.XtraEditors.TextEdit()
        Me.txtInstrukcije = New DevExpress.XtraEditors.MemoEdit()
        Me.txtDaniTrajanja = New DevExpress.XtraEditors.TextEdit()
        Me.ceMasaBruto = New DevExpress.XtraEditors.CalcEdit()
        Me.ceZapremina = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMasaNeto = New DevExpress.XtraEditors.CalcEdit()
        Me.btnBarkodovi = New DevExpress.XtraEditors.SimpleButton()
        Me.txtGarancija = New DevExpress.XtraEditors.TextEdit()
        Me.txtUvoznik = New DevExpress.XtraEditors.TextEdit()
        Me.txtProizvodjac = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpGrupa = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpTarifa = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtKatBr = New DevExpress.XtraEditors.TextEdit()
        Me.txtNaziv2 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtJM = New DevExpress.XtraEditors.TextEdit()
        Me.lbnUvoznik = New DevExpress.XtraEditors.LabelControl()
        Me.lbnProizvodjac = New DevExpress.XtraEditors.LabelControl()
        Me.mruZamjenski = New DevExpress.XtraEditors.MRUEdit()
        Me.GCDocs = New DevExpress.XtraGrid.GridControl()
        Me.cmdDoc = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmd_New = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmd_View = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmd_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVDocs = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cpd_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cpd_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cpd_VELICINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtTekDok = New DevExpress.XtraEditors.TextEdit()
        Me.txtFZO = New DevExpress.XtraEditors.TextEdit()
        Me.txtOrigBroj = New DevExpress.XtraEditors.TextEdit()
        Me.mruBrend = New DevExpress.XtraEditors.MRUEdit()
        Me.MRURang = New DevExpress.XtraEditors.MRUEdit()
        Me.MRUMarka = New DevExpress.XtraEditors.MRUEdit()
        Me.ceAmbalazaCijena = New DevExpress.XtraEditors.CalcEdit()
        Me.ceAmbalazaKapacitet = New DevExpress.XtraEditors.CalcEdit()
        Me.txtHTMLOPIS = New DevExpress.XtraEditors.MemoExEdit()
        Me.LookUpDrzavaPorijekla = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtPakovanje = New DevExpress.XtraEditors.TextEdit()
        Me.ceTrosarina = New DevExpress.XtraEditors.CalcEdit()
        Me.ceKalo = New DevExpress.XtraEditors.CalcEdit()
        Me.lblImgArtikal = New DevExpress.XtraEditors.LabelControl()
        Me.imgArtikal = New DevExpress.XtraEditors.PictureEdit()
        Me.GCSklad = New DevExpress.XtraGrid.GridControl()
        Me.GViewSklad = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKL_Aktivno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colSKL_KONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvrsta_skladista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ComboVrstaUslugeReal = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboGrupaUsluge = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutOsnovno = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblNaziv2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKatBr = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblJM = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblTarifa = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblGrupa = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblProizvodjac = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUvoznik = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.nazivProizvodjac = New DevExpress.XtraLayout.LayoutControlItem()
        Me.nazivUvoznik = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblGarancija = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBarkodovi = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMasaNeto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblZapremina = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMasaBruto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDaniTrajanja = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblZamjenski = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblInstrukcije = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCarinskaTarifa = New DevExpress.XtraLayout.LayoutControlItem()
        Me.nazivCarinskeTarife = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutOstalo = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Skladista = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Slika = New DevExpress.XtraLayout.LayoutControlItem()
        Me.OdabirSlike = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblHTMLOPIS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAmbalazaKapacitet = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAmbalazaCijena = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMarka = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBrend = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblTrosarina = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPakovanje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKalo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRang = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblOrigBroj = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDrzavaPorijekla = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblFZO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblTekDok = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutNekretnine = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblGrupaRealUsluge = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblVrstaUslugeReal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutDokumentacija = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbnKontoPrihoda = New DevExpress.XtraEditors.LabelControl()
        Me.lblKontoPrihoda = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontoPrihoda = New DevExpress.XtraEditors.TextEdit()
        Me.GCVrsta = New DevExpress.XtraEditors.GroupControl()
        Me.RGVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.btnPreuzmiZadnji = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.btnZamjeniSifru = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolTipSuperTip = New DevExpress.Utils.ToolTipController(Me.components)
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblSifra = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Aktivno = New DevExpress.XtraLayout.LayoutControlItem()
        Me.cmdPromjenaSifre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.cmdPreuzmiZadnji = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lblNaziv = New DevExpress.XtraLayout.LayoutControlItem()
        Me.gcImport = New DevExpress.XtraEditors.GroupControl()
        Me.cboAce = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblCodeImport = New DevExpress.XtraEditors.LabelControl()
        Me.btnPregled = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazImport = New DevExpress.XtraEditors.SimpleButton()
        Me.chkHeader = New DevExpress.XtraEditors.CheckEdit()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDatoteka = New DevExpress.XtraEditors.TextEdit()
        Me.lblOdabirDatoteke = New DevExpress.XtraEditors.LabelControl()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PNL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.txtCarinskaTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInstrukcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaniTrajanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMasaBruto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceZapremina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMasaNeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGarancija.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUvoznik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProizvodjac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpGrupa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKatBr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mruZamjenski.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmdDoc.SuspendLayout()
        CType(Me.GVDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFZO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrigBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mruBrend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRURang.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRUMarka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAmbalazaCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAmbalazaKapacitet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHTMLOPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDrzavaPorijekla.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPakovanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceTrosarina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKalo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgArtikal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSklad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewSklad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboVrstaUslugeReal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboGrupaUsluge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutOsnovno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNaziv2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKatBr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTarifa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGrupa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProizvodjac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUvoznik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nazivProizvodjac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nazivUvoznik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGarancija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBarkodovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMasaNeto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapremina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMasaBruto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDaniTrajanja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZamjenski, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInstrukcije, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCarinskaTarifa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nazivCarinskeTarife, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutOstalo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Skladista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OdabirSlike, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHTMLOPIS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmbalazaKapacitet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAmbalazaCijena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMarka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBrend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTrosarina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPakovanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKalo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOrigBroj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDrzavaPorijekla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFZO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTekDok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutNekretnine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGrupaRealUsluge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVrstaUslugeReal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutDokumentacija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoPrihoda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCVrsta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCVrsta.SuspendLayout()
        CType(Me.RGVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Aktivno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdPromjenaSifre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdPreuzmiZadnji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNaziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcImport.SuspendLayout()
        CType(Me.cboAce.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'btnIzlaz
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(787, 518)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        'btnPrintaj
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(787, 478)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 9
        Me.btnPrintaj.Text = "Printaj"
        'btnBrisi
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBrisi.Location = New System.Drawing.Point(787, 440)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 8
        Me.btnBrisi.Text = "Briši"
        'btnIzmjeni
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(787, 402)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 7
        Me.btnIzmjeni.Text = "Izmjeni"
        'btnNovi
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(787, 364)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 6
        Me.btnNovi.Text = "Novi"
        'lblTIP
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(895, 80)
        Me.lblTIP.TabIndex = 11
        Me.lblTIP.Text = "Ovdje ide ona prica o artikliima"
        'PictureEdit1
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(819, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 12
        'cboOpcije
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(860, 94)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 24
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 13
        'GControl
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 96)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(761, 454)
        Me.GControl.TabIndex = 14
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        'GView
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colART_SIFRA, Me.colART_NAZIV, Me.colART_NAZIV2, Me.colART_KATBR, Me.colART_JM, Me.colART_VRSTA, Me.col_ARTVRSTANAZIV, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colART_TARIFA, Me.colART_MASA, Me.colART_MASABRUTO, Me.colART_KALOPOSTO, Me.colART_GARANCIJA, Me.colART_USLUGEPRIHOD, Me.colART_ZAPREMINA, Me.colART_PROIZVID, Me.colProizvodjac, Me.colART_UVOZNIK, Me.colUvoznik, Me.colART_ZEMLJAPORIJEKLA, Me.colDrzavaPorijekla, Me.colART_TROSARINA, Me.colART_PAKOVANJE, Me.colART_DANITRAJANJA, Me.colART_DATUMPRIJAVE, Me.colART_POS_PLUKASE, Me.colART_AKTIVNO, Me.colART_KAPACITETAMB, Me.colART_CIJENAAMB, Me.colART_INSTRUKCIJE, Me.colART_ZAMJENSKI, Me.colART_MARKA, Me.colART_RANG, Me.colAGP_KATEGORIJA, Me.colART_BREND, Me.colART_ORGBROJ, Me.colART_CARINSKATARIFA, Me.colBARKODOVI, Me.colART_FZO, Me.colART_TEKDOK})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowIndicator = False
        'colART_SIFRA
        Me.colART_SIFRA.FieldName = "ART_SIFRA"
        Me.colART_SIFRA.Name = "colART_SIFRA"
        Me.colART_SIFRA.OptionsColumn.AllowEdit = False
        Me.colART_SIFRA.OptionsColumn.AllowFocus = False
        Me.colART_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_SIFRA.Visible = True
        Me.colART_SIFRA.VisibleIndex = 0
        Me.colART_SIFRA.Width = 103
        'colART_NAZIV
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 175
        'colART_NAZIV2
        Me.colART_NAZIV2.FieldName = "ART_NAZIV2"
        Me.colART_NAZIV2.Name = "colART_NAZIV2"
        Me.colART_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colART_KATBR
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_KATBR.Visible = True
        Me.colART_KATBR.VisibleIndex = 2
        Me.colART_KATBR.Width = 91
        'colART_JM
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 3
        Me.colART_JM.Width = 65
        'colART_VRSTA
        Me.colART_VRSTA.FieldName = "ART_VRSTA"
        Me.colART_VRSTA.Name = "colART_VRSTA"
        Me.colART_VRSTA.OptionsColumn.AllowEdit = False
        Me.colART_VRSTA.OptionsColumn.AllowFocus = False
        Me.colART_VRSTA.OptionsColumn.FixedWidth = True
        Me.colART_VRSTA.OptionsColumn.ShowInCustomizationForm = False
        Me.colART_VRSTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_VRSTA.Width = 65
        'col_ARTVRSTANAZIV
        Me.col_ARTVRSTANAZIV.FieldName = "ART_VRSTANAZIV"
        Me.col_ARTVRSTANAZIV.Name = "col_ARTVRSTANAZIV"
        Me.col_ARTVRSTANAZIV.OptionsColumn.AllowEdit = False
        Me.col_ARTVRSTANAZIV.OptionsColumn.AllowFocus = False
        Me.col_ARTVRSTANAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colART_GRUPA
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsColumn.ShowInCustomizationForm = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colAGP_NAZIV
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colAGP_NAZIV.Visible = True
        Me.colAGP_NAZIV.VisibleIndex = 4
        Me.colAGP_NAZIV.Width = 97
        'colART_TARIFA
        Me.colART_TARIFA.AppearanceCell.Options.UseTextOptions = True
        Me.colART_TARIFA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_TARIFA.AppearanceHeader.Options.UseTextOptions = True
        Me.colART_TARIFA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_TARIFA.FieldName = "ART_TARIFA"
        Me.colART_TARIFA.Name = "colART_TARIFA"
        Me.colART_TARIFA.OptionsColumn.AllowEdit = False
        Me.colART_TARIFA.OptionsColumn.AllowFocus = False
        Me.colART_TARIFA.OptionsColumn.FixedWidth = True
        Me.colART_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_TARIFA.Visible = True
        Me.colART_TARIFA.VisibleIndex = 5
        Me.colART_TARIFA.Width = 55
        'colART_MASA
        Me.colART_MASA.DisplayFormat.FormatString = "n5"
        Me.colART_MASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colART_MASA.FieldName = "ART_MASA"
        Me.colART_MASA.Name = "colART_MASA"
        Me.colART_MASA.OptionsColumn.AllowEdit = False
        Me.colART_MASA.OptionsColumn.AllowFocus = False
        Me.colART_MASA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colART_MASABRUTO
        Me.colART_MASABRUTO.DisplayFormat.FormatString = "n5"
        Me.colART_MASABRUTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colART_MASABRUTO.FieldName = "ART_MASABRUTO"
        Me.colART_MASABRUTO.Name = "colART_MASABRUTO"
        Me.colART_MASABRUTO.OptionsColumn.AllowEdit = False
        Me.colART_MASABRUTO.OptionsColumn.AllowFocus = False
        Me.colART_MASABRUTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colART_KALOPOSTO
        Me.colART_KALOPOSTO.DisplayFormat.FormatString = "n3"
        Me.colART_KALOPOSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colART_KALOPOSTO.FieldName = "ART_KALOPOSTO"
        Me.colART_KALOPOSTO.Name = "colART_KALOPOSTO"
        Me.colART_KALOPOSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colART_GARANCIJA
        Me.colART_GARANCIJA.FieldName = "ART_GARANCIJA"
        Me.colART_GARANCIJA.Name = "colART_GARANCIJA"
        Me.colART_GARANCIJA.OptionsColumn.AllowEdit = False
        Me.colART_GARANCIJA.OptionsColumn.AllowFocus = False
        Me.colART_GARANCIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colART_USLUGEPRIHOD
        Me.colART_USLUGEPRIHOD.FieldName = "ART_USLUGEPRIHOD"
        Me.colART_USLUGEPRIHOD.Name = "colART_USLUGEPRIHOD"
        Me.colART_USLUGEPRIHOD.OptionsColumn.AllowEdit = False
        Me.colART_USLUGEPRIHOD.OptionsColumn.AllowFocus = False
        Me.colART_USLUGEPRIHOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colART_ZAPREMINA
        Me.colART_ZAPREMINA.DisplayFormat.FormatString = "n3"
        Me.colART_ZAPREMINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colART_ZAPREMINA.FieldName = "ART_ZAPREMINA"
        Me.colART_ZAPREMINA.Name = "colART_ZAPREMINA"
        Me.colART_ZAPREMINA.OptionsColumn.AllowEdit = False
        Me.colART_ZAPREMINA.OptionsColumn.AllowFocus = False
        Me.colART_ZAPREMINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colART_PROIZVID
        Me.colART_PROIZVID.FieldName = "ART_PROIZVID"
        Me.colART_PROIZVID.Name = "colART_PROIZVID"
        Me.colART_PROIZVID.OptionsColumn.AllowEdit = False
        Me.colART_PROIZVID.OptionsColumn.AllowFocus = False
        Me.colART_PROIZVID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colProizvodjac
        Me.colProizvodjac.FieldName = "Proizvodjac"
        Me.colProizvodjac.Name = "colProizvodjac"
        Me.colProizvodjac.OptionsColumn.AllowEdit = False
        Me.colProizvodjac.OptionsColumn.AllowFocus = False
        Me.colProizvodjac.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colProizvodjac.Visible = True
        Me.colProizvodjac.VisibleIndex = 6
        Me.colProizvodjac.Width = 173
        'colART_UVOZNIK
        Me.colART_UVOZNIK.FieldName = "ART_UVOZNIK"
        Me.colART_UVOZNIK.Name = "colART_UVOZNIK"
        Me.colART_UVOZNIK.OptionsColumn.AllowEdit = False
        Me.colART_UVOZNIK.OptionsColumn.AllowFocus = False
        Me.colART_UVOZNIK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUvoznik
        Me.colUvoznik.FieldName = "Uvoznik"
        Me.colUvoznik.Name = "colUvoznik"
        Me.colUvoznik.OptionsColumn.AllowEdit = False
        Me.colUvoznik.OptionsColumn.AllowFocus = False
        Me.colUvoznik.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colART_ZEMLJAPORIJEKLA
        Me.colART_ZEMLJAPORIJEKLA.FieldName = "ART_ZEMLJAPORIJEKLA"
        Me.colART_ZEMLJAPORIJEKLA.Name = "colART_ZEMLJAPORIJEKLA"
        Me.colART_ZEMLJAPORIJEKLA.OptionsColumn.AllowEdit = False
        Me.colART_ZEMLJAPORIJEKLA.OptionsColumn.AllowFocus = False
        Me.colART_ZEMLJAPORIJEKLA.OptionsColumn.ShowInCustomizationForm = False
        Me.colART_ZEMLJAPORIJEKLA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colDrzavaPorijekla
        Me.colDrzavaPorijekla.FieldName = "DrzavaPorijekla"
        Me.colDrzavaPorijekla.Name = "colDrzavaPorijekla"
        Me.colDrzavaPorijekla.OptionsColumn.AllowEdit = False
        Me.colDrzavaPorijekla.OptionsColumn.AllowFocus = False
        Me.colDrzavaPorijekla.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colART_TROSARINA
        Me.colART_TROSARINA.DisplayFormat.FormatString = "n3"
        Me.colART_TROSARINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colART_TROSARINA.FieldName = "ART_TROSARINA"
        Me.colART_TROSARINA.Name = "colART_TROSARINA"
        Me.colART_TROSARINA.OptionsColumn.AllowEdit = False
        Me.colART_TROSARINA.OptionsColumn.AllowFocus = False
        Me.colART_TROSARINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colART_PAKOVANJE
        Me.colART_PAKOVANJE.DisplayFormat.FormatString = "n2"
        Me.colART_PAKOVANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colART_PAKOVANJE.FieldName = "ART_PAKOVANJE"
        Me.colART_PAKOVANJE.Name = "colART_PAKOVANJE"
        Me.colART_PAKOVANJE.OptionsColumn.AllowEdit = False
        Me.colART_PAKOVANJE.OptionsColumn.AllowFocus = False
        Me.colART_PAKOVANJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colART_DANITRAJANJA
        Me.colART_DANITRAJANJA.AppearanceCell.Options.UseTextOptions = True
        Me.colART_DANITRAJANJA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_DANITRAJANJA.AppearanceHeader.Options.UseTextOptions = True
        Me.colART_DANITRAJANJA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_DANITRAJANJA.DisplayFormat.FormatString = "n0"
        Me.colART_DANITRAJANJA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colART_DANITRAJANJA.FieldName = "ART_DANITRAJANJA"
        Me.colART_DANITRAJANJA.Name = "colART_DANITRAJANJA"
        Me.colART_DANITRAJANJA.OptionsColumn.AllowEdit = False
        Me.colART_DANITRAJANJA.OptionsColumn.AllowFocus = False
        Me.colART_DANITRAJANJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colART_DATUMPRIJAVE
        Me.colART_DATUMPRIJAVE.DisplayFormat.FormatString = "d"
        Me.colART_DATUMPRIJAVE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colART_DATUMPRIJAVE.FieldName = "ART_DATUMPRIJAVE"
        Me.colART_DATUMPRIJAVE.Name = "colART_DATUMPRIJAVE"
        Me.colART_DATUMPRIJAVE.OptionsColumn.AllowEdit = False
        Me.colART_DATUMPRIJAVE.OptionsColumn.AllowFocus = False
        Me.colART_DATUMPRIJAVE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colART_POS_PLUKASE
        Me.colART_POS_PLUKASE.FieldName = "ART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.Name = "colART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colART_POS_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colART_POS_PLUKASE.OptionsColumn.ReadOnly = True
        Me.colART_POS_PLUKASE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colART_AKTIVNO
        Me.colART_AKTIVNO.FieldName = "ART_AKTIVNO"
        Me.colART_AKTIVNO.Name = "colART_AKTIVNO"
        Me.colART_AKTIVNO.OptionsColumn.AllowEdit = False
        Me.colART_AKTIVNO.OptionsColumn.AllowFocus = False
        Me.colART_AKTIVNO.OptionsColumn.FixedWidth = True
        Me.colART_AKTIVNO.Width = 60
        'colART_KAPACITETAMB
        Me.colART_KAPACITETAMB.DisplayFormat.FormatString = "n0"
        Me.colART_KAPACITETAMB.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colART_KAPACITETAMB.FieldName = "ART_KAPACITETAMB"
        Me.colART_KAPACITETAMB.Name = "colART_KAPACITETAMB"
        Me.colART_KAPACITETAMB.OptionsColumn.AllowEdit = False
        Me.colART_KAPACITETAMB.OptionsColumn.AllowFocus = False
        Me.colART_KAPACITETAMB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colART_CIJENAAMB
        Me.colART_CIJENAAMB.DisplayFormat.FormatString = "n3"
        Me.colART_CIJENAAMB.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colART_CIJENAAMB.FieldName = "ART_CIJENAAMB"
        Me.colART_CIJENAAMB.Name = "colART_CIJENAAMB"
        Me.colART_CIJENAAMB.OptionsColumn.AllowEdit = False
        Me.colART_CIJENAAMB.OptionsColumn.AllowFocus = False
        Me.colART_CIJENAAMB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colART_INSTRUKCIJE
        Me.colART_INSTRUKCIJE.FieldName = "ART_INSTRUKCIJE"
        Me.colART_INSTRUKCIJE.Name = "colART_INSTRUKCIJE"
        Me.colART_INSTRUKCIJE.OptionsColumn.AllowEdit = False
        Me.colART_INSTRUKCIJE.OptionsColumn.AllowFocus = False
        Me.colART_INSTRUKCIJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colART_ZAMJENSKI
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colART_MARKA
        Me.colART_MARKA.FieldName = "ART_MARKA"
        Me.colART_MARKA.Name = "colART_MARKA"
        Me.colART_MARKA.OptionsColumn.AllowEdit = False
        Me.colART_MARKA.OptionsColumn.AllowFocus = False
        Me.colART_MARKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colART_RANG
        Me.colART_RANG.FieldName = "ART_RANG"
        Me.colART_RANG.Name = "colART_RANG"
        Me.colART_RANG.OptionsColumn.AllowEdit = False
        Me.colART_RANG.OptionsColumn.AllowFocus = False
        Me.colART_RANG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colAGP_KATEGORIJA
        Me.colAGP_KATEGORIJA.FieldName = "AGP_KATEGORIJA"
        Me.colAGP_KATEGORIJA.Name = "colAGP_KATEGORIJA"
        Me.colAGP_KATEGORIJA.OptionsColumn.AllowEdit = False
        Me.colAGP_KATEGORIJA.OptionsColumn.AllowFocus = False
        Me.colAGP_KATEGORIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colART_BREND
        Me.colART_BREND.FieldName = "ART_BREND"
        Me.colART_BREND.Name = "colART_BREND"
        Me.colART_BREND.OptionsColumn.AllowEdit = False
        Me.colART_BREND.OptionsColumn.AllowFocus = False
        Me.colART_BREND.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colART_ORGBROJ
        Me.colART_ORGBROJ.FieldName = "ART_ORGBROJ"
        Me.colART_ORGBROJ.Name = "colART_ORGBROJ"
        Me.colART_ORGBROJ.OptionsColumn.AllowEdit = False
        Me.colART_ORGBROJ.OptionsColumn.AllowFocus = False
        Me.colART_ORGBROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colART_CARINSKATARIFA
        Me.colART_CARINSKATARIFA.FieldName = "ART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.Name = "colART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.OptionsColumn.AllowEdit = False
        Me.colART_CARINSKATARIFA.OptionsColumn.AllowFocus = False
        Me.colART_CARINSKATARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colBARKODOVI
        Me.colBARKODOVI.FieldName = "BARKODOVI"
        Me.colBARKODOVI.Name = "colBARKODOVI"
        Me.colBARKODOVI.OptionsColumn.AllowEdit = False
        Me.colBARKODOVI.OptionsColumn.AllowFocus = False
        Me.colBARKODOVI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colART_FZO
        Me.colART_FZO.Caption = "fzo"
        Me.colART_FZO.FieldName = "ART_FZO"
        Me.colART_FZO.Name = "colART_FZO"
        Me.colART_FZO.OptionsColumn.AllowEdit = False
        Me.colART_FZO.OptionsColumn.AllowFocus = False
        Me.colART_FZO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'colART_TEKDOK
        Me.colART_TEKDOK.Caption = "tekdok"
        Me.colART_TEKDOK.FieldName = "ART_TEKDOK"
        Me.colART_TEKDOK.Name = "colART_TEKDOK"
        Me.colART_TEKDOK.OptionsColumn.AllowEdit = False
        Me.colART_TEKDOK.OptionsColumn.AllowFocus = False
        Me.colART_TEKDOK.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colART_TEKDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        'PrintGControl
        Me.PrintGControl.ExportOptions.Html.Title = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Primjer Soft"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Artikli i usluge"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        'PrintableComponent1
        Me.PrintableComponent1.Component = Me.GControl
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        'PNL
        Me.PNL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PNL.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PNL.Appearance.Options.UseBackColor = True
        Me.PNL.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PNL.Controls.Add(Me.LayoutControl2)
        Me.PNL.Controls.Add(Me.lbnKontoPrihoda)
        Me.PNL.Controls.Add(Me.lblKontoPrihoda)
        Me.PNL.Controls.Add(Me.txtKontoPrihoda)
        Me.PNL.Controls.Add(Me.GCVrsta)
        Me.PNL.Controls.Add(Me.LayoutControl1)
        Me.PNL.Location = New System.Drawing.Point(20, 20)
        Me.PNL.Name = "PNL"
        Me.PNL.Size = New System.Drawing.Size(763, 538)
        Me.PNL.TabIndex = 15
        Me.PNL.Visible = False
        'LayoutControl2
        Me.LayoutControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutControl2.BackColor = System.Drawing.Color.Silver
        Me.LayoutControl2.Controls.Add(Me.lbnCarinskaTarifa)
        Me.LayoutControl2.Controls.Add(Me.txtCarinskaTarifa)
        Me.LayoutControl2.Controls.Add(Me.txtInstrukcije)
        Me.LayoutControl2.Controls.Add(Me.txtDaniTrajanja)
        Me.LayoutControl2.Controls.Add(Me.ceMasaBruto)
        Me.LayoutControl2.Controls.Add(Me.ceZapremina)
        Me.LayoutControl2.Controls.Add(Me.ceMasaNeto)
        Me.LayoutControl2.Controls.Add(Me.btnBarkodovi)
        Me.LayoutControl2.Controls.Add(Me.txtGarancija)
        Me.LayoutControl2.Controls.Add(Me.txtUvoznik)
        Me.LayoutControl2.Controls.Add(Me.txtProizvodjac)
        Me.LayoutControl2.Controls.Add(Me.LookUpGrupa)
        Me.LayoutControl2.Controls.Add(Me.LookUpTarifa)
        Me.LayoutControl2.Controls.Add(Me.txtKatBr)
        Me.LayoutControl2.Controls.Add(Me.txtNaziv2)
        Me.LayoutControl2.Controls.Add(Me.txtJM)
        Me.LayoutControl2.Controls.Add(Me.lbnUvoznik)
        Me.LayoutControl2.Controls.Add(Me.lbnProizvodjac)
        Me.LayoutControl2.Controls.Add(Me.mruZamjenski)
        Me.LayoutControl2.Controls.Add(Me.GCDocs)
        Me.LayoutControl2.Controls.Add(Me.txtTekDok)
        Me.LayoutControl2.Controls.Add(Me.txtFZO)
        Me.LayoutControl2.Controls.Add(Me.txtOrigBroj)
        Me.LayoutControl2.Controls.Add(Me.mruBrend)
        Me.LayoutControl2.Controls.Add(Me.MRURang)
        Me.LayoutControl2.Controls.Add(Me.MRUMarka)
        Me.LayoutControl2.Controls.Add(Me.ceAmbalazaCijena)
        Me.LayoutControl2.Controls.Add(Me.ceAmbalazaKapacitet)
        Me.LayoutControl2.Controls.Add(Me.txtHTMLOPIS)
        Me.LayoutControl2.Controls.Add(Me.LookUpDrzavaPorijekla)
        Me.LayoutControl2.Controls.Add(Me.txtPakovanje)
        Me.LayoutControl2.Controls.Add(Me.ceTrosarina)
        Me.LayoutControl2.Controls.Add(Me.ceKalo)
        Me.LayoutControl2.Controls.Add(Me.lblImgArtikal)
        Me.LayoutControl2.Controls.Add(Me.imgArtikal)
        Me.LayoutControl2.Controls.Add(Me.GCSklad)
        Me.LayoutControl2.Controls.Add(Me.ComboVrstaUslugeReal)
        Me.LayoutControl2.Controls.Add(Me.ComboGrupaUsluge)
        Me.LayoutControl2.Location = New System.Drawing.Point(6, 162)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(768, 381, 250, 350))
        Me.LayoutControl2.OptionsFocus.AllowFocusTabbedGroups = False
        Me.LayoutControl2.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(751, 372)
        Me.LayoutControl2.TabIndex = 8
        Me.LayoutControl2.Text = "LayoutControl2"
        'lbnCarinskaTarifa
        Me.lbnCarinskaTarifa.Appearance.Options.UseTextOptions = True
        Me.lbnCarinskaTarifa.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lbnCarinskaTarifa.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnCarinskaTarifa.Location = New System.Drawing.Point(271, 271)
        Me.lbnCarinskaTarifa.Name = "lbnCarinskaTarifa"
        Me.lbnCarinskaTarifa.Size = New System.Drawing.Size(409, 13)
        Me.lbnCarinskaTarifa.StyleController = Me.LayoutControl2
        Me.lbnCarinskaTarifa.TabIndex = 1
        Me.lbnCarinskaTarifa.Text = "lbnCarinskaTarifa"
        'txtCarinskaTarifa
        Me.txtCarinskaTarifa.EnterMoveNextControl = True
        Me.txtCarinskaTarifa.Location = New System.Drawing.Point(124, 271)
        Me.txtCarinskaTarifa.Name = "txtCarinskaTarifa"
        Me.txtCarinskaTarifa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtCarinskaTarifa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCarinskaTarifa.Properties.MaxLength = 20
        Me.txtCarinskaTarifa.Size = New System.Drawing.Size(137, 20)
        Me.txtCarinskaTarifa.StyleController = Me.LayoutControl2
        Me.txtCarinskaTarifa.TabIndex = 1
        'txtInstrukcije
        Me.txtInstrukcije.EnterMoveNextControl = True
        Me.txtInstrukcije.Location = New System.Drawing.Point(124, 295)
        Me.txtInstrukcije.Name = "txtInstrukcije"
        Me.txtInstrukcije.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtInstrukcije.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtInstrukcije.Size = New System.Drawing.Size(616, 66)
        Me.txtInstrukcije.StyleController = Me.LayoutControl2
        Me.txtInstrukcije.TabIndex = 1
        'txtDaniTrajanja
        Me.txtDaniTrajanja.EnterMoveNextControl = True
        Me.txtDaniTrajanja.Location = New System.Drawing.Point(626, 223)
        Me.txtDaniTrajanja.Name = "txtDaniTrajanja"
        Me.txtDaniTrajanja.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDaniTrajanja.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDaniTrajanja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDaniTrajanja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDaniTrajanja.Properties.DisplayFormat.FormatString = "n0"
        Me.txtDaniTrajanja.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDaniTrajanja.Properties.EditFormat.FormatString = "n0"
        Me.txtDaniTrajanja.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDaniTrajanja.Properties.Mask.EditMask = "n0"
        Me.txtDaniTrajanja.Properties.MaxLength = 5
        Me.txtDaniTrajanja.Size = New System.Drawing.Size(114, 20)
        Me.txtDaniTrajanja.StyleController = Me.LayoutControl2
        Me.txtDaniTrajanja.TabIndex = 1
        'ceMasaBruto
        Me.ceMasaBruto.EnterMoveNextControl = True
        Me.ceMasaBruto.Location = New System.Drawing.Point(384, 247)
        Me.ceMasaBruto.Name = "ceMasaBruto"
        Me.ceMasaBruto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMasaBruto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMasaBruto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMasaBruto.Properties.DisplayFormat.FormatString = "n5"
        Me.ceMasaBruto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMasaBruto.Properties.EditFormat.FormatString = "n5"
        Me.ceMasaBruto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMasaBruto.Properties.Mask.EditMask = "n5"
        Me.ceMasaBruto.Properties.Precision = 5
        Me.ceMasaBruto.Size = New System.Drawing.Size(120, 20)
        Me.ceMasaBruto.StyleController = Me.LayoutControl2
        Me.ceMasaBruto.TabIndex = 1
        'ceZapremina
        Me.ceZapremina.EnterMoveNextControl = True
        Me.ceZapremina.Location = New System.Drawing.Point(627, 247)
        Me.ceZapremina.Name = "ceZapremina"
        Me.ceZapremina.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceZapremina.Properties.Appearance.Options.UseFont = True
        Me.ceZapremina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceZapremina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceZapremina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceZapremina.Properties.DisplayFormat.FormatString = "n3"
        Me.ceZapremina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceZapremina.Properties.EditFormat.FormatString = "n3"
        Me.ceZapremina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceZapremina.Properties.Mask.EditMask = "n3"
        Me.ceZapremina.Properties.Precision = 3
        Me.ceZapremina.Size = New System.Drawing.Size(113, 20)
        Me.ceZapremina.StyleController = Me.LayoutControl2
        Me.ceZapremina.TabIndex = 1
        'ceMasaNeto
        Me.ceMasaNeto.EnterMoveNextControl = True
        Me.ceMasaNeto.Location = New System.Drawing.Point(124, 247)
        Me.ceMasaNeto.Name = "ceMasaNeto"
        Me.ceMasaNeto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMasaNeto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMasaNeto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMasaNeto.Properties.DisplayFormat.FormatString = "n5"
        Me.ceMasaNeto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMasaNeto.Properties.EditFormat.FormatString = "n5"
        Me.ceMasaNeto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMasaNeto.Properties.Mask.EditMask = "n5"
        Me.ceMasaNeto.Properties.Precision = 5
        Me.ceMasaNeto.Size = New System.Drawing.Size(137, 20)
        Me.ceMasaNeto.StyleController = Me.LayoutControl2
        Me.ceMasaNeto.TabIndex = 1
        'btnBarkodovi
        Me.btnBarkodovi.Location = New System.Drawing.Point(627, 125)
        Me.btnBarkodovi.Name = "btnBarkodovi"
        Me.btnBarkodovi.Size = New System.Drawing.Size(113, 22)
        Me.btnBarkodovi.StyleController = Me.LayoutControl2
        Me.btnBarkodovi.TabIndex = 1
        Me.btnBarkodovi.TabStop = False
        Me.btnBarkodovi.Text = "btnBarkodovi"
        'txtGarancija
        Me.txtGarancija.EnterMoveNextControl = True
        Me.txtGarancija.Location = New System.Drawing.Point(124, 223)
        Me.txtGarancija.Name = "txtGarancija"
        Me.txtGarancija.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtGarancija.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtGarancija.Properties.MaxLength = 50
        Me.txtGarancija.Size = New System.Drawing.Size(137, 20)
        Me.txtGarancija.StyleController = Me.LayoutControl2
        Me.txtGarancija.TabIndex = 1
        'txtUvoznik
        Me.txtUvoznik.EnterMoveNextControl = True
        Me.txtUvoznik.Location = New System.Drawing.Point(124, 199)
        Me.txtUvoznik.Name = "txtUvoznik"
        Me.txtUvoznik.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtUvoznik.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtUvoznik.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUvoznik.Properties.MaxLength = 13
        Me.txtUvoznik.Size = New System.Drawing.Size(137, 20)
        Me.txtUvoznik.StyleController = Me.LayoutControl2
        Me.txtUvoznik.TabIndex = 1
        'txtProizvodjac
        Me.txtProizvodjac.EnterMoveNextControl = True
        Me.txtProizvodjac.Location = New System.Drawing.Point(124, 175)
        Me.txtProizvodjac.Name = "txtProizvodjac"
        Me.txtProizvodjac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtProizvodjac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtProizvodjac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProizvodjac.Properties.MaxLength = 13
        Me.txtProizvodjac.Size = New System.Drawing.Size(137, 20)
        Me.txtProizvodjac.StyleController = Me.LayoutControl2
        Me.txtProizvodjac.TabIndex = 1
        'LookUpGrupa
        Me.LookUpGrupa.EnterMoveNextControl = True
        Me.LookUpGrupa.Location = New System.Drawing.Point(384, 151)
        Me.LookUpGrupa.Name = "LookUpGrupa"
        Me.LookUpGrupa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpGrupa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpGrupa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpGrupa.Properties.DropDownRows = 10
        Me.LookUpGrupa.Properties.NullText = ""
        Me.LookUpGrupa.Properties.ShowFooter = False
        Me.LookUpGrupa.Properties.ShowHeader = False
        Me.LookUpGrupa.Size = New System.Drawing.Size(356, 20)
        Me.LookUpGrupa.StyleController = Me.LayoutControl2
        Me.LookUpGrupa.TabIndex = 1
        'LookUpTarifa
        Me.LookUpTarifa.EnterMoveNextControl = True
        Me.LookUpTarifa.Location = New System.Drawing.Point(124, 151)
        Me.LookUpTarifa.Name = "LookUpTarifa"
        Me.LookUpTarifa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpTarifa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpTarifa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpTarifa.Properties.DropDownRows = 3
        Me.LookUpTarifa.Properties.NullText = ""
        Me.LookUpTarifa.Properties.ShowFooter = False
        Me.LookUpTarifa.Properties.ShowHeader = False
        Me.LookUpTarifa.Size = New System.Drawing.Size(137, 20)
        Me.LookUpTarifa.StyleController = Me.LayoutControl2
        Me.LookUpTarifa.TabIndex = 1
        'txtKatBr
        Me.txtKatBr.EnterMoveNextControl = True
        Me.txtKatBr.Location = New System.Drawing.Point(384, 125)
        Me.txtKatBr.Name = "txtKatBr"
        Me.txtKatBr.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKatBr.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKatBr.Properties.MaxLength = 30
        Me.txtKatBr.Size = New System.Drawing.Size(120, 20)
        Me.txtKatBr.StyleController = Me.LayoutControl2
        Me.txtKatBr.TabIndex = 1
        'txtNaziv2
        Me.txtNaziv2.EnterMoveNextControl = True
        Me.txtNaziv2.Location = New System.Drawing.Point(124, 34)
        Me.txtNaziv2.Name = "txtNaziv2"
        Me.txtNaziv2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv2.Properties.MaxLength = 500
        Me.txtNaziv2.Size = New System.Drawing.Size(616, 87)
        Me.txtNaziv2.StyleController = Me.LayoutControl2
        Me.txtNaziv2.TabIndex = 1
        'txtJM
        Me.txtJM.EnterMoveNextControl = True
        Me.txtJM.Location = New System.Drawing.Point(124, 125)
        Me.txtJM.Name = "txtJM"
        Me.txtJM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtJM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtJM.Properties.MaxLength = 8
        Me.txtJM.Size = New System.Drawing.Size(137, 20)
        Me.txtJM.StyleController = Me.LayoutControl2
        Me.txtJM.TabIndex = 1
        'lbnUvoznik
        Me.lbnUvoznik.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnUvoznik.Location = New System.Drawing.Point(271, 199)
        Me.lbnUvoznik.Name = "lbnUvoznik"
        Me.lbnUvoznik.Size = New System.Drawing.Size(411, 13)
        Me.lbnUvoznik.StyleController = Me.LayoutControl2
        Me.lbnUvoznik.TabIndex = 1
        Me.lbnUvoznik.Text = "lbnUvoznik"
        'lbnProizvodjac
        Me.lbnProizvodjac.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnProizvodjac.Location = New System.Drawing.Point(271, 175)
        Me.lbnProizvodjac.Name = "lbnProizvodjac"
        Me.lbnProizvodjac.Size = New System.Drawing.Size(411, 13)
        Me.lbnProizvodjac.StyleController = Me.LayoutControl2
        Me.lbnProizvodjac.TabIndex = 1
        Me.lbnProizvodjac.Text = "lbnProizvodjac"
        'mruZamjenski
        Me.mruZamjenski.EnterMoveNextControl = True
        Me.mruZamjenski.Location = New System.Drawing.Point(384, 223)
        Me.mruZamjenski.Name = "mruZamjenski"
        Me.mruZamjenski.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.mruZamjenski.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.mruZamjenski.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.mruZamjenski.Properties.MaxLength = 20
        Me.mruZamjenski.Properties.ValidateOnEnterKey = False
        Me.mruZamjenski.Size = New System.Drawing.Size(119, 20)
        Me.mruZamjenski.StyleController = Me.LayoutControl2
        Me.mruZamjenski.TabIndex = 1
        'GCDocs
        Me.GCDocs.ContextMenuStrip = Me.cmdDoc
        Me.GCDocs.Location = New System.Drawing.Point(11, 34)
        Me.GCDocs.MainView = Me.GVDocs
        Me.GCDocs.Name = "GCDocs"
        Me.GCDocs.Size = New System.Drawing.Size(729, 327)
        Me.GCDocs.TabIndex = 1
        Me.GCDocs.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVDocs})
        'cmdDoc
        Me.cmdDoc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmd_New, Me.cmd_View, Me.cmd_Delete})
        Me.cmdDoc.Name = "cmdDoc"
        Me.cmdDoc.Size = New System.Drawing.Size(137, 70)
        'cmd_New
        Me.cmd_New.Image = CType(resources.GetObject("cmd_New.Image"), System.Drawing.Image)
        Me.cmd_New.Name = "cmd_New"
        Me.cmd_New.Size = New System.Drawing.Size(136, 22)
        Me.cmd_New.Text = "cmd_New"
        'cmd_View
        Me.cmd_View.Image = CType(resources.GetObject("cmd_View.Image"), System.Drawing.Image)
        Me.cmd_View.Name = "cmd_View"
        Me.cmd_View.Size = New System.Drawing.Size(136, 22)
        Me.cmd_View.Text = "cmd_View"
        'cmd_Delete
        Me.cmd_Delete.Image = CType(resources.GetObject("cmd_Delete.Image"), System.Drawing.Image)
        Me.cmd_Delete.Name = "cmd_Delete"
        Me.cmd_Delete.Size = New System.Drawing.Size(136, 22)
        Me.cmd_Delete.Text = "cmd_Delete"
        'GVDocs
        Me.GVDocs.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.cpd_NAZIV, Me.cpd_DATUM, Me.cpd_VELICINA})
        Me.GVDocs.GridControl = Me.GCDocs
        Me.GVDocs.Name = "GVDocs"
        Me.GVDocs.OptionsView.ShowGroupPanel = False
        Me.GVDocs.OptionsView.ShowIndicator = False
        'cpd_NAZIV
        Me.cpd_NAZIV.Caption = "naziv"
        Me.cpd_NAZIV.FieldName = "NAZIV"
        Me.cpd_NAZIV.Name = "cpd_NAZIV"
        Me.cpd_NAZIV.OptionsColumn.AllowEdit = False
        Me.cpd_NAZIV.OptionsColumn.AllowFocus = False
        Me.cpd_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cpd_NAZIV.Visible = True
        Me.cpd_NAZIV.VisibleIndex = 0
        Me.cpd_NAZIV.Width = 355
        'cpd_DATUM
        Me.cpd_DATUM.AppearanceCell.Options.UseTextOptions = True
        Me.cpd_DATUM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cpd_DATUM.AppearanceHeader.Options.UseTextOptions = True
        Me.cpd_DATUM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cpd_DATUM.Caption = "datum"
        Me.cpd_DATUM.DisplayFormat.FormatString = "d"
        Me.cpd_DATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.cpd_DATUM.FieldName = "DATUM"
        Me.cpd_DATUM.Name = "cpd_DATUM"
        Me.cpd_DATUM.OptionsColumn.AllowEdit = False
        Me.cpd_DATUM.OptionsColumn.AllowFocus = False
        Me.cpd_DATUM.Visible = True
        Me.cpd_DATUM.VisibleIndex = 1
        Me.cpd_DATUM.Width = 137
        'cpd_VELICINA
        Me.cpd_VELICINA.AppearanceCell.Options.UseTextOptions = True
        Me.cpd_VELICINA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cpd_VELICINA.AppearanceHeader.Options.UseTextOptions = True
        Me.cpd_VELICINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cpd_VELICINA.Caption = "velicina"
        Me.cpd_VELICINA.DisplayFormat.FormatString = "n2"
        Me.cpd_VELICINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cpd_VELICINA.FieldName = "VELICINA"
        Me.cpd_VELICINA.Name = "cpd_VELICINA"
        Me.cpd_VELICINA.OptionsColumn.AllowEdit = False
        Me.cpd_VELICINA.OptionsColumn.AllowFocus = False
        Me.cpd_VELICINA.Visible = True
        Me.cpd_VELICINA.VisibleIndex = 2
        Me.cpd_VELICINA.Width = 132
        'txtTekDok
        Me.txtTekDok.Location = New System.Drawing.Point(345, 106)
        Me.txtTekDok.Name = "txtTekDok"
        Me.txtTekDok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTekDok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTekDok.Properties.MaxLength = 30
        Me.txtTekDok.Size = New System.Drawing.Size(94, 20)
        Me.txtTekDok.StyleController = Me.LayoutControl2
        Me.txtTekDok.TabIndex = 11
        'txtFZO
        Me.txtFZO.Location = New System.Drawing.Point(124, 106)
        Me.txtFZO.Name = "txtFZO"
        Me.txtFZO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFZO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFZO.Properties.MaxLength = 100
        Me.txtFZO.Properties.ReadOnly = True
        Me.txtFZO.Size = New System.Drawing.Size(98, 20)
        Me.txtFZO.StyleController = Me.LayoutControl2
        Me.txtFZO.TabIndex = 10
        'txtOrigBroj
        Me.txtOrigBroj.EnterMoveNextControl = True
        Me.txtOrigBroj.Location = New System.Drawing.Point(124, 58)
        Me.txtOrigBroj.Name = "txtOrigBroj"
        Me.txtOrigBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOrigBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOrigBroj.Properties.MaxLength = 30
        Me.txtOrigBroj.Size = New System.Drawing.Size(98, 20)
        Me.txtOrigBroj.StyleController = Me.LayoutControl2
        Me.txtOrigBroj.TabIndex = 4
        'mruBrend
        Me.mruBrend.EnterMoveNextControl = True
        Me.mruBrend.Location = New System.Drawing.Point(345, 82)
        Me.mruBrend.Name = "mruBrend"
        Me.mruBrend.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.mruBrend.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.mruBrend.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.mruBrend.Properties.MaxLength = 30
        Me.mruBrend.Size = New System.Drawing.Size(94, 20)
        Me.mruBrend.StyleController = Me.LayoutControl2
        Me.mruBrend.TabIndex = 8
        'MRURang
        Me.MRURang.EnterMoveNextControl = True
        Me.MRURang.Location = New System.Drawing.Point(345, 58)
        Me.MRURang.Name = "MRURang"
        Me.MRURang.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MRURang.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MRURang.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MRURang.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MRURang.Properties.MaxLength = 4
        Me.MRURang.Size = New System.Drawing.Size(94, 20)
        Me.MRURang.StyleController = Me.LayoutControl2
        Me.MRURang.TabIndex = 5
        'MRUMarka
        Me.MRUMarka.EnterMoveNextControl = True
        Me.MRUMarka.Location = New System.Drawing.Point(124, 82)
        Me.MRUMarka.Name = "MRUMarka"
        Me.MRUMarka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MRUMarka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MRUMarka.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MRUMarka.Properties.MaxLength = 30
        Me.MRUMarka.Size = New System.Drawing.Size(98, 20)
        Me.MRUMarka.StyleController = Me.LayoutControl2
        Me.MRUMarka.TabIndex = 7
        'ceAmbalazaCijena
        Me.ceAmbalazaCijena.EnterMoveNextControl = True
        Me.ceAmbalazaCijena.Location = New System.Drawing.Point(345, 34)
        Me.ceAmbalazaCijena.Name = "ceAmbalazaCijena"
        Me.ceAmbalazaCijena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceAmbalazaCijena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceAmbalazaCijena.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceAmbalazaCijena.Properties.DisplayFormat.FormatString = "n3"
        Me.ceAmbalazaCijena.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceAmbalazaCijena.Properties.EditFormat.FormatString = "n3"
        Me.ceAmbalazaCijena.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceAmbalazaCijena.Properties.Mask.EditMask = "n3"
        Me.ceAmbalazaCijena.Properties.Precision = 3
        Me.ceAmbalazaCijena.Size = New System.Drawing.Size(94, 20)
        Me.ceAmbalazaCijena.StyleController = Me.LayoutControl2
        Me.ceAmbalazaCijena.TabIndex = 2
        'ceAmbalazaKapacitet
        Me.ceAmbalazaKapacitet.EnterMoveNextControl = True
        Me.ceAmbalazaKapacitet.Location = New System.Drawing.Point(124, 34)
        Me.ceAmbalazaKapacitet.Name = "ceAmbalazaKapacitet"
        Me.ceAmbalazaKapacitet.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceAmbalazaKapacitet.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceAmbalazaKapacitet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceAmbalazaKapacitet.Properties.DisplayFormat.FormatString = "n0"
        Me.ceAmbalazaKapacitet.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceAmbalazaKapacitet.Properties.EditFormat.FormatString = "n0"
        Me.ceAmbalazaKapacitet.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceAmbalazaKapacitet.Properties.Mask.EditMask = "n0"
        Me.ceAmbalazaKapacitet.Properties.Precision = 0
        Me.ceAmbalazaKapacitet.Size = New System.Drawing.Size(98, 20)
        Me.ceAmbalazaKapacitet.StyleController = Me.LayoutControl2
        Me.ceAmbalazaKapacitet.TabIndex = 0
        'txtHTMLOPIS
        Me.txtHTMLOPIS.EnterMoveNextControl = True
        Me.txtHTMLOPIS.Location = New System.Drawing.Point(562, 154)
        Me.txtHTMLOPIS.Name = "txtHTMLOPIS"
        Me.txtHTMLOPIS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtHTMLOPIS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtHTMLOPIS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHTMLOPIS.Properties.MaxLength = 4000
        Me.txtHTMLOPIS.Size = New System.Drawing.Size(178, 20)
        Me.txtHTMLOPIS.StyleController = Me.LayoutControl2
        Me.txtHTMLOPIS.TabIndex = 14
        'LookUpDrzavaPorijekla
        Me.LookUpDrzavaPorijekla.EnterMoveNextControl = True
        Me.LookUpDrzavaPorijekla.Location = New System.Drawing.Point(562, 130)
        Me.LookUpDrzavaPorijekla.Name = "LookUpDrzavaPorijekla"
        Me.LookUpDrzavaPorijekla.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpDrzavaPorijekla.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpDrzavaPorijekla.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpDrzavaPorijekla.Properties.DropDownRows = 10
        Me.LookUpDrzavaPorijekla.Properties.NullText = ""
        Me.LookUpDrzavaPorijekla.Properties.ShowFooter = False
        Me.LookUpDrzavaPorijekla.Properties.ShowHeader = False
        Me.LookUpDrzavaPorijekla.Size = New System.Drawing.Size(178, 20)
        Me.LookUpDrzavaPorijekla.StyleController = Me.LayoutControl2
        Me.LookUpDrzavaPorijekla.TabIndex = 13
        'txtPakovanje
        Me.txtPakovanje.EnterMoveNextControl = True
        Me.txtPakovanje.Location = New System.Drawing.Point(562, 58)
        Me.txtPakovanje.Name = "txtPakovanje"
        Me.txtPakovanje.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPakovanje.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPakovanje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPakovanje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPakovanje.Properties.DisplayFormat.FormatString = "n2"
        Me.txtPakovanje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPakovanje.Properties.EditFormat.FormatString = "n2"
        Me.txtPakovanje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPakovanje.Properties.Mask.EditMask = "n2"
        Me.txtPakovanje.Properties.MaxLength = 8
        Me.txtPakovanje.Size = New System.Drawing.Size(178, 20)
        Me.txtPakovanje.StyleController = Me.LayoutControl2
        Me.txtPakovanje.TabIndex = 6
        'ceTrosarina
        Me.ceTrosarina.EnterMoveNextControl = True
        Me.ceTrosarina.Location = New System.Drawing.Point(562, 82)
        Me.ceTrosarina.Name = "ceTrosarina"
        Me.ceTrosarina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceTrosarina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceTrosarina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceTrosarina.Properties.DisplayFormat.FormatString = "n5"
        Me.ceTrosarina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceTrosarina.Properties.EditFormat.FormatString = "n5"
        Me.ceTrosarina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceTrosarina.Properties.Mask.EditMask = "n5"
        Me.ceTrosarina.Properties.Precision = 5
        Me.ceTrosarina.Size = New System.Drawing.Size(178, 20)
        Me.ceTrosarina.StyleController = Me.LayoutControl2
        Me.ceTrosarina.TabIndex = 9
        'ceKalo
        Me.ceKalo.EnterMoveNextControl = True
        Me.ceKalo.Location = New System.Drawing.Point(562, 34)
        Me.ceKalo.Name = "ceKalo"
        Me.ceKalo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKalo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKalo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKalo.Properties.DisplayFormat.FormatString = "n3"
        Me.ceKalo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKalo.Properties.EditFormat.FormatString = "n3"
        Me.ceKalo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKalo.Properties.Mask.EditMask = "n3"
        Me.ceKalo.Properties.Precision = 3
        Me.ceKalo.Size = New System.Drawing.Size(178, 20)
        Me.ceKalo.StyleController = Me.LayoutControl2
        Me.ceKalo.TabIndex = 3
        'lblImgArtikal
        Me.lblImgArtikal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblImgArtikal.Appearance.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblImgArtikal.Appearance.Options.UseFont = True
        Me.lblImgArtikal.Appearance.Options.UseForeColor = True
        Me.lblImgArtikal.Location = New System.Drawing.Point(443, 178)
        Me.lblImgArtikal.Name = "lblImgArtikal"
        Me.lblImgArtikal.Size = New System.Drawing.Size(58, 13)
        Me.lblImgArtikal.StyleController = Me.LayoutControl2
        Me.lblImgArtikal.TabIndex = 1
        Me.lblImgArtikal.Text = "lblImgArtikal"
        'imgArtikal
        Me.imgArtikal.Location = New System.Drawing.Point(505, 178)
        Me.imgArtikal.Name = "imgArtikal"
        Me.imgArtikal.Size = New System.Drawing.Size(235, 183)
        Me.imgArtikal.StyleController = Me.LayoutControl2
        Me.imgArtikal.TabIndex = 1
        'GCSklad
        Me.GCSklad.Location = New System.Drawing.Point(11, 130)
        Me.GCSklad.MainView = Me.GViewSklad
        Me.GCSklad.Name = "GCSklad"
        Me.GCSklad.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GCSklad.Size = New System.Drawing.Size(428, 231)
        Me.GCSklad.TabIndex = 12
        Me.GCSklad.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewSklad})
        'GViewSklad
        Me.GViewSklad.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKL_Aktivno, Me.colSKL_KONTO, Me.colSKL_NAZIV, Me.colvrsta_skladista})
        Me.GViewSklad.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewSklad.GridControl = Me.GCSklad
        Me.GViewSklad.Name = "GViewSklad"
        Me.GViewSklad.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GViewSklad.OptionsFilter.AllowFilterEditor = False
        Me.GViewSklad.OptionsFilter.AllowMRUFilterList = False
        Me.GViewSklad.OptionsMenu.EnableColumnMenu = False
        Me.GViewSklad.OptionsMenu.EnableFooterMenu = False
        Me.GViewSklad.OptionsMenu.EnableGroupPanelMenu = False
        Me.GViewSklad.OptionsNavigation.UseTabKey = False
        Me.GViewSklad.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GViewSklad.OptionsView.ShowGroupPanel = False
        Me.GViewSklad.OptionsView.ShowIndicator = False
        Me.GViewSklad.OptionsView.ShowViewCaption = True
        Me.GViewSklad.ViewCaption = "suljo"
        'colSKL_Aktivno
        Me.colSKL_Aktivno.Caption = "GridColumn1"
        Me.colSKL_Aktivno.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colSKL_Aktivno.FieldName = "SKL_AKTIVNO"
        Me.colSKL_Aktivno.Name = "colSKL_Aktivno"
        Me.colSKL_Aktivno.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSKL_Aktivno.OptionsColumn.AllowSize = False
        Me.colSKL_Aktivno.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSKL_Aktivno.OptionsColumn.FixedWidth = True
        Me.colSKL_Aktivno.OptionsColumn.ShowCaption = False
        Me.colSKL_Aktivno.Visible = True
        Me.colSKL_Aktivno.VisibleIndex = 0
        Me.colSKL_Aktivno.Width = 40
        'RepositoryItemCheckEdit1
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Caption = "Check"
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        'colSKL_KONTO
        Me.colSKL_KONTO.Caption = "GridColumn1"
        Me.colSKL_KONTO.FieldName = "SKL_ID"
        Me.colSKL_KONTO.Name = "colSKL_KONTO"
        Me.colSKL_KONTO.OptionsColumn.AllowEdit = False
        Me.colSKL_KONTO.OptionsColumn.AllowFocus = False
        Me.colSKL_KONTO.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSKL_KONTO.OptionsColumn.FixedWidth = True
        Me.colSKL_KONTO.OptionsColumn.ReadOnly = True
        Me.colSKL_KONTO.Visible = True
        Me.colSKL_KONTO.VisibleIndex = 1
        'colSKL_NAZIV
        Me.colSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.colSKL_NAZIV.Name = "colSKL_NAZIV"
        Me.colSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSKL_NAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSKL_NAZIV.OptionsColumn.ReadOnly = True
        Me.colSKL_NAZIV.Visible = True
        Me.colSKL_NAZIV.VisibleIndex = 2
        Me.colSKL_NAZIV.Width = 381
        'colvrsta_skladista
        Me.colvrsta_skladista.Caption = "vrsta_skladista"
        Me.colvrsta_skladista.FieldName = "SKL_VRSTA_SKLADISTA"
        Me.colvrsta_skladista.Name = "colvrsta_skladista"
        Me.colvrsta_skladista.OptionsColumn.AllowEdit = False
        Me.colvrsta_skladista.OptionsColumn.AllowFocus = False
        Me.colvrsta_skladista.OptionsColumn.ShowInCustomizationForm = False
        'ComboVrstaUslugeReal
        Me.ComboVrstaUslugeReal.EnterMoveNextControl = True
        Me.ComboVrstaUslugeReal.Location = New System.Drawing.Point(124, 58)
        Me.ComboVrstaUslugeReal.Name = "ComboVrstaUslugeReal"
        Me.ComboVrstaUslugeReal.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ComboVrstaUslugeReal.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ComboVrstaUslugeReal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboVrstaUslugeReal.Properties.DropDownRows = 3
        Me.ComboVrstaUslugeReal.Properties.ImmediatePopup = True
        Me.ComboVrstaUslugeReal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboVrstaUslugeReal.Size = New System.Drawing.Size(616, 20)
        Me.ComboVrstaUslugeReal.StyleController = Me.LayoutControl2
        Me.ComboVrstaUslugeReal.TabIndex = 1
        'ComboGrupaUsluge
        Me.ComboGrupaUsluge.EnterMoveNextControl = True
        Me.ComboGrupaUsluge.Location = New System.Drawing.Point(124, 34)
        Me.ComboGrupaUsluge.Name = "ComboGrupaUsluge"
        Me.ComboGrupaUsluge.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ComboGrupaUsluge.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ComboGrupaUsluge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboGrupaUsluge.Properties.DropDownRows = 4
        Me.ComboGrupaUsluge.Properties.ImmediatePopup = True
        Me.ComboGrupaUsluge.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboGrupaUsluge.Size = New System.Drawing.Size(616, 20)
        Me.ComboGrupaUsluge.StyleController = Me.LayoutControl2
        Me.ComboGrupaUsluge.TabIndex = 1
        'LayoutControlGroup2
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.TabbedControlGroup1})
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(751, 372)
        Me.LayoutControlGroup2.TextVisible = False
        'TabbedControlGroup1
        Me.TabbedControlGroup1.CustomizationFormText = "TabbedControlGroup1"
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 4, 4)
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutOstalo
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(747, 368)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutOsnovno, Me.LayoutOstalo, Me.LayoutNekretnine, Me.LayoutDokumentacija})
        'LayoutOsnovno
        Me.LayoutOsnovno.CustomizationFormText = "LayoutOsnovno"
        Me.LayoutOsnovno.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblNaziv2, Me.lblKatBr, Me.lblJM, Me.lblTarifa, Me.lblGrupa, Me.lblProizvodjac, Me.lblUvoznik, Me.EmptySpaceItem2, Me.nazivProizvodjac, Me.nazivUvoznik, Me.lblGarancija, Me.lblBarkodovi, Me.lblMasaNeto, Me.lblZapremina, Me.lblMasaBruto, Me.lblDaniTrajanja, Me.lblZamjenski, Me.lblInstrukcije, Me.lblCarinskaTarifa, Me.nazivCarinskeTarife, Me.EmptySpaceItem3})
        Me.LayoutOsnovno.Location = New System.Drawing.Point(0, 0)
        Me.LayoutOsnovno.Name = "LayoutOsnovno"
        Me.LayoutOsnovno.Size = New System.Drawing.Size(733, 331)
        'lblNaziv2
        Me.lblNaziv2.Control = Me.txtNaziv2
        Me.lblNaziv2.CustomizationFormText = "lblNaziv2"
        Me.lblNaziv2.Location = New System.Drawing.Point(0, 0)
        Me.lblNaziv2.Name = "lblNaziv2"
        Me.lblNaziv2.Size = New System.Drawing.Size(733, 91)
        Me.lblNaziv2.TextSize = New System.Drawing.Size(101, 13)
        'lblKatBr
        Me.lblKatBr.Control = Me.txtKatBr
        Me.lblKatBr.CustomizationFormText = "lblKatBr"
        Me.lblKatBr.Location = New System.Drawing.Point(254, 91)
        Me.lblKatBr.Name = "lblKatBr"
        Me.lblKatBr.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblKatBr.Size = New System.Drawing.Size(243, 26)
        Me.lblKatBr.TextSize = New System.Drawing.Size(101, 13)
        'lblJM
        Me.lblJM.Control = Me.txtJM
        Me.lblJM.CustomizationFormText = "lblJM"
        Me.lblJM.Location = New System.Drawing.Point(0, 91)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.ShowInCustomizationForm = False
        Me.lblJM.Size = New System.Drawing.Size(254, 26)
        Me.lblJM.TextSize = New System.Drawing.Size(101, 13)
        'lblTarifa
        Me.lblTarifa.Control = Me.LookUpTarifa
        Me.lblTarifa.CustomizationFormText = "lblTarifa"
        Me.lblTarifa.Location = New System.Drawing.Point(0, 117)
        Me.lblTarifa.Name = "lblTarifa"
        Me.lblTarifa.ShowInCustomizationForm = False
        Me.lblTarifa.Size = New System.Drawing.Size(254, 24)
        Me.lblTarifa.TextSize = New System.Drawing.Size(101, 13)
        'lblGrupa
        Me.lblGrupa.Control = Me.LookUpGrupa
        Me.lblGrupa.CustomizationFormText = "lblGrupa"
        Me.lblGrupa.Location = New System.Drawing.Point(254, 117)
        Me.lblGrupa.Name = "lblGrupa"
        Me.lblGrupa.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblGrupa.ShowInCustomizationForm = False
        Me.lblGrupa.Size = New System.Drawing.Size(479, 24)
        Me.lblGrupa.TextSize = New System.Drawing.Size(101, 13)
        'lblProizvodjac
        Me.lblProizvodjac.Control = Me.txtProizvodjac
        Me.lblProizvodjac.CustomizationFormText = "lblProizvodjac"
        Me.lblProizvodjac.Location = New System.Drawing.Point(0, 141)
        Me.lblProizvodjac.Name = "lblProizvodjac"
        Me.lblProizvodjac.Size = New System.Drawing.Size(254, 24)
        Me.lblProizvodjac.TextSize = New System.Drawing.Size(101, 13)
        'lblUvoznik
        Me.lblUvoznik.Control = Me.txtUvoznik
        Me.lblUvoznik.CustomizationFormText = "lblUvoznik"
        Me.lblUvoznik.Location = New System.Drawing.Point(0, 165)
        Me.lblUvoznik.Name = "lblUvoznik"
        Me.lblUvoznik.Size = New System.Drawing.Size(254, 24)
        Me.lblUvoznik.TextSize = New System.Drawing.Size(101, 13)
        'EmptySpaceItem2
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(675, 141)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(58, 48)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        'nazivProizvodjac
        Me.nazivProizvodjac.Control = Me.lbnProizvodjac
        Me.nazivProizvodjac.CustomizationFormText = "LayoutControlItem6"
        Me.nazivProizvodjac.Location = New System.Drawing.Point(254, 141)
        Me.nazivProizvodjac.Name = "nazivProizvodjac"
        Me.nazivProizvodjac.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.nazivProizvodjac.Size = New System.Drawing.Size(421, 24)
        Me.nazivProizvodjac.TextSize = New System.Drawing.Size(0, 0)
        Me.nazivProizvodjac.TextVisible = False
        'nazivUvoznik
        Me.nazivUvoznik.Control = Me.lbnUvoznik
        Me.nazivUvoznik.CustomizationFormText = "LayoutControlItem7"
        Me.nazivUvoznik.Location = New System.Drawing.Point(254, 165)
        Me.nazivUvoznik.Name = "nazivUvoznik"
        Me.nazivUvoznik.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.nazivUvoznik.Size = New System.Drawing.Size(421, 24)
        Me.nazivUvoznik.TextSize = New System.Drawing.Size(0, 0)
        Me.nazivUvoznik.TextVisible = False
        'lblGarancija
        Me.lblGarancija.Control = Me.txtGarancija
        Me.lblGarancija.CustomizationFormText = "lblGarancija"
        Me.lblGarancija.Location = New System.Drawing.Point(0, 189)
        Me.lblGarancija.Name = "lblGarancija"
        Me.lblGarancija.Size = New System.Drawing.Size(254, 24)
        Me.lblGarancija.TextSize = New System.Drawing.Size(101, 13)
        'lblBarkodovi
        Me.lblBarkodovi.Control = Me.btnBarkodovi
        Me.lblBarkodovi.CustomizationFormText = "lblBarkodovi"
        Me.lblBarkodovi.Location = New System.Drawing.Point(497, 91)
        Me.lblBarkodovi.Name = "lblBarkodovi"
        Me.lblBarkodovi.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblBarkodovi.Size = New System.Drawing.Size(236, 26)
        Me.lblBarkodovi.TextSize = New System.Drawing.Size(101, 13)
        'lblMasaNeto
        Me.lblMasaNeto.Control = Me.ceMasaNeto
        Me.lblMasaNeto.CustomizationFormText = "lblMasaNeto"
        Me.lblMasaNeto.Location = New System.Drawing.Point(0, 213)
        Me.lblMasaNeto.Name = "lblMasaNeto"
        Me.lblMasaNeto.Size = New System.Drawing.Size(254, 24)
        Me.lblMasaNeto.TextSize = New System.Drawing.Size(101, 13)
        'lblZapremina
        Me.lblZapremina.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZapremina.AppearanceItemCaption.Options.UseFont = True
        Me.lblZapremina.Control = Me.ceZapremina
        Me.lblZapremina.CustomizationFormText = "lblZapremina"
        Me.lblZapremina.Location = New System.Drawing.Point(497, 213)
        Me.lblZapremina.Name = "lblZapremina"
        Me.lblZapremina.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblZapremina.Size = New System.Drawing.Size(236, 24)
        Me.lblZapremina.TextSize = New System.Drawing.Size(101, 13)
        'lblMasaBruto
        Me.lblMasaBruto.Control = Me.ceMasaBruto
        Me.lblMasaBruto.CustomizationFormText = "lblMasaBruto"
        Me.lblMasaBruto.Location = New System.Drawing.Point(254, 213)
        Me.lblMasaBruto.Name = "lblMasaBruto"
        Me.lblMasaBruto.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblMasaBruto.Size = New System.Drawing.Size(243, 24)
        Me.lblMasaBruto.TextSize = New System.Drawing.Size(101, 13)
        'lblDaniTrajanja
        Me.lblDaniTrajanja.Control = Me.txtDaniTrajanja
        Me.lblDaniTrajanja.CustomizationFormText = "lblDaniTrajanja"
        Me.lblDaniTrajanja.Location = New System.Drawing.Point(496, 189)
        Me.lblDaniTrajanja.Name = "lblDaniTrajanja"
        Me.lblDaniTrajanja.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblDaniTrajanja.Size = New System.Drawing.Size(237, 24)
        Me.lblDaniTrajanja.TextSize = New System.Drawing.Size(101, 13)
        'lblZamjenski
        Me.lblZamjenski.Control = Me.mruZamjenski
        Me.lblZamjenski.CustomizationFormText = "lblZamjenski"
        Me.lblZamjenski.Location = New System.Drawing.Point(254, 189)
        Me.lblZamjenski.Name = "lblZamjenski"
        Me.lblZamjenski.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblZamjenski.Size = New System.Drawing.Size(242, 24)
        Me.lblZamjenski.TextSize = New System.Drawing.Size(101, 13)
        'lblInstrukcije
        Me.lblInstrukcije.Control = Me.txtInstrukcije
        Me.lblInstrukcije.CustomizationFormText = "lblInstrukcije"
        Me.lblInstrukcije.Location = New System.Drawing.Point(0, 261)
        Me.lblInstrukcije.Name = "lblInstrukcije"
        Me.lblInstrukcije.Size = New System.Drawing.Size(733, 70)
        Me.lblInstrukcije.TextSize = New System.Drawing.Size(101, 13)
        'lblCarinskaTarifa
        Me.lblCarinskaTarifa.Control = Me.txtCarinskaTarifa
        Me.lblCarinskaTarifa.CustomizationFormText = "lbCarinskaTarifa"
        Me.lblCarinskaTarifa.Location = New System.Drawing.Point(0, 237)
        Me.lblCarinskaTarifa.Name = "lblCarinskaTarifa"
        Me.lblCarinskaTarifa.Size = New System.Drawing.Size(254, 24)
        Me.lblCarinskaTarifa.TextSize = New System.Drawing.Size(101, 13)
        'nazivCarinskeTarife
        Me.nazivCarinskeTarife.Control = Me.lbnCarinskaTarifa
        Me.nazivCarinskeTarife.CustomizationFormText = "nazivCarinskeTarife"
        Me.nazivCarinskeTarife.Location = New System.Drawing.Point(254, 237)
        Me.nazivCarinskeTarife.Name = "nazivCarinskeTarife"
        Me.nazivCarinskeTarife.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.nazivCarinskeTarife.Size = New System.Drawing.Size(419, 24)
        Me.nazivCarinskeTarife.TextSize = New System.Drawing.Size(0, 0)
        Me.nazivCarinskeTarife.TextVisible = False
        'EmptySpaceItem3
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(673, 237)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(60, 24)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        'LayoutOstalo
        Me.LayoutOstalo.CustomizationFormText = "LayoutOstalo"
        Me.LayoutOstalo.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Skladista, Me.Slika, Me.OdabirSlike, Me.lblHTMLOPIS, Me.lblAmbalazaKapacitet, Me.lblAmbalazaCijena, Me.lblMarka, Me.lblBrend, Me.lblTrosarina, Me.lblPakovanje, Me.lblKalo, Me.lblRang, Me.lblOrigBroj, Me.lblDrzavaPorijekla, Me.lblFZO, Me.lblTekDok})
        Me.LayoutOstalo.Location = New System.Drawing.Point(0, 0)
        Me.LayoutOstalo.Name = "LayoutOstalo"
        Me.LayoutOstalo.Size = New System.Drawing.Size(733, 331)
        'Skladista
        Me.Skladista.Control = Me.GCSklad
        Me.Skladista.CustomizationFormText = "LayoutControlItem4"
        Me.Skladista.Location = New System.Drawing.Point(0, 96)
        Me.Skladista.Name = "Skladista"
        Me.Skladista.ShowInCustomizationForm = False
        Me.Skladista.Size = New System.Drawing.Size(432, 235)
        Me.Skladista.TextSize = New System.Drawing.Size(0, 0)
        Me.Skladista.TextVisible = False
        'Slika
        Me.Slika.Control = Me.imgArtikal
        Me.Slika.CustomizationFormText = "LayoutControlItem5"
        Me.Slika.Location = New System.Drawing.Point(494, 144)
        Me.Slika.Name = "Slika"
        Me.Slika.Size = New System.Drawing.Size(239, 187)
        Me.Slika.TextSize = New System.Drawing.Size(0, 0)
        Me.Slika.TextVisible = False
        'OdabirSlike
        Me.OdabirSlike.Control = Me.lblImgArtikal
        Me.OdabirSlike.CustomizationFormText = "LayoutControlItem8"
        Me.OdabirSlike.Location = New System.Drawing.Point(432, 144)
        Me.OdabirSlike.Name = "OdabirSlike"
        Me.OdabirSlike.Size = New System.Drawing.Size(62, 187)
        Me.OdabirSlike.TextSize = New System.Drawing.Size(0, 0)
        Me.OdabirSlike.TextVisible = False
        'lblHTMLOPIS
        Me.lblHTMLOPIS.Control = Me.txtHTMLOPIS
        Me.lblHTMLOPIS.CustomizationFormText = "lblHTMLOPIS"
        Me.lblHTMLOPIS.Location = New System.Drawing.Point(432, 120)
        Me.lblHTMLOPIS.Name = "lblHTMLOPIS"
        Me.lblHTMLOPIS.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblHTMLOPIS.Size = New System.Drawing.Size(301, 24)
        Me.lblHTMLOPIS.TextSize = New System.Drawing.Size(101, 13)
        'lblAmbalazaKapacitet
        Me.lblAmbalazaKapacitet.Control = Me.ceAmbalazaKapacitet
        Me.lblAmbalazaKapacitet.CustomizationFormText = "lblAmbalazaKapacitet"
        Me.lblAmbalazaKapacitet.Location = New System.Drawing.Point(0, 0)
        Me.lblAmbalazaKapacitet.Name = "lblAmbalazaKapacitet"
        Me.lblAmbalazaKapacitet.Size = New System.Drawing.Size(215, 24)
        Me.lblAmbalazaKapacitet.TextSize = New System.Drawing.Size(101, 13)
        'lblAmbalazaCijena
        Me.lblAmbalazaCijena.Control = Me.ceAmbalazaCijena
        Me.lblAmbalazaCijena.CustomizationFormText = "lblAmbalazaCijena"
        Me.lblAmbalazaCijena.Location = New System.Drawing.Point(215, 0)
        Me.lblAmbalazaCijena.Name = "lblAmbalazaCijena"
        Me.lblAmbalazaCijena.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblAmbalazaCijena.Size = New System.Drawing.Size(217, 24)
        Me.lblAmbalazaCijena.TextSize = New System.Drawing.Size(101, 13)
        'lblMarka
        Me.lblMarka.Control = Me.MRUMarka
        Me.lblMarka.CustomizationFormText = "lblMarka"
        Me.lblMarka.Location = New System.Drawing.Point(0, 48)
        Me.lblMarka.Name = "lblMarka"
        Me.lblMarka.Size = New System.Drawing.Size(215, 24)
        Me.lblMarka.TextSize = New System.Drawing.Size(101, 13)
        'lblBrend
        Me.lblBrend.Control = Me.mruBrend
        Me.lblBrend.CustomizationFormText = "lblBrend"
        Me.lblBrend.Location = New System.Drawing.Point(215, 48)
        Me.lblBrend.Name = "lblBrend"
        Me.lblBrend.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblBrend.Size = New System.Drawing.Size(217, 24)
        Me.lblBrend.TextSize = New System.Drawing.Size(101, 13)
        'lblTrosarina
        Me.lblTrosarina.Control = Me.ceTrosarina
        Me.lblTrosarina.CustomizationFormText = "lblTrosarina"
        Me.lblTrosarina.Location = New System.Drawing.Point(432, 48)
        Me.lblTrosarina.Name = "lblTrosarina"
        Me.lblTrosarina.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblTrosarina.Size = New System.Drawing.Size(301, 48)
        Me.lblTrosarina.TextSize = New System.Drawing.Size(101, 13)
        'lblPakovanje
        Me.lblPakovanje.Control = Me.txtPakovanje
        Me.lblPakovanje.CustomizationFormText = "lblPakovanje"
        Me.lblPakovanje.Location = New System.Drawing.Point(432, 24)
        Me.lblPakovanje.Name = "lblPakovanje"
        Me.lblPakovanje.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblPakovanje.Size = New System.Drawing.Size(301, 24)
        Me.lblPakovanje.TextSize = New System.Drawing.Size(101, 13)
        'lblKalo
        Me.lblKalo.Control = Me.ceKalo
        Me.lblKalo.CustomizationFormText = "lblKalo"
        Me.lblKalo.Location = New System.Drawing.Point(432, 0)
        Me.lblKalo.Name = "lblKalo"
        Me.lblKalo.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblKalo.Size = New System.Drawing.Size(301, 24)
        Me.lblKalo.TextSize = New System.Drawing.Size(101, 13)
        'lblRang
        Me.lblRang.Control = Me.MRURang
        Me.lblRang.CustomizationFormText = "lblRang"
        Me.lblRang.Location = New System.Drawing.Point(215, 24)
        Me.lblRang.Name = "lblRang"
        Me.lblRang.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblRang.Size = New System.Drawing.Size(217, 24)
        Me.lblRang.TextSize = New System.Drawing.Size(101, 13)
        'lblOrigBroj
        Me.lblOrigBroj.Control = Me.txtOrigBroj
        Me.lblOrigBroj.CustomizationFormText = "lblOrigBroj"
        Me.lblOrigBroj.Location = New System.Drawing.Point(0, 24)
        Me.lblOrigBroj.Name = "lblOrigBroj"
        Me.lblOrigBroj.Size = New System.Drawing.Size(215, 24)
        Me.lblOrigBroj.TextSize = New System.Drawing.Size(101, 13)
        'lblDrzavaPorijekla
        Me.lblDrzavaPorijekla.Control = Me.LookUpDrzavaPorijekla
        Me.lblDrzavaPorijekla.CustomizationFormText = "lblDrzavaPorijekla"
        Me.lblDrzavaPorijekla.Location = New System.Drawing.Point(432, 96)
        Me.lblDrzavaPorijekla.Name = "lblDrzavaPorijekla"
        Me.lblDrzavaPorijekla.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblDrzavaPorijekla.Size = New System.Drawing.Size(301, 24)
        Me.lblDrzavaPorijekla.TextSize = New System.Drawing.Size(101, 13)
        'lblFZO
        Me.lblFZO.Control = Me.txtFZO
        Me.lblFZO.CustomizationFormText = "lblFZO"
        Me.lblFZO.Location = New System.Drawing.Point(0, 72)
        Me.lblFZO.Name = "lblFZO"
        Me.lblFZO.Size = New System.Drawing.Size(215, 24)
        Me.lblFZO.TextSize = New System.Drawing.Size(101, 13)
        'lblTekDok
        Me.lblTekDok.Control = Me.txtTekDok
        Me.lblTekDok.CustomizationFormText = "lblTekDok"
        Me.lblTekDok.Location = New System.Drawing.Point(215, 72)
        Me.lblTekDok.Name = "lblTekDok"
        Me.lblTekDok.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblTekDok.Size = New System.Drawing.Size(217, 24)
        Me.lblTekDok.TextSize = New System.Drawing.Size(101, 13)
        'LayoutNekretnine
        Me.LayoutNekretnine.CustomizationFormText = "LayoutNekretnine"
        Me.LayoutNekretnine.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblGrupaRealUsluge, Me.lblVrstaUslugeReal})
        Me.LayoutNekretnine.Location = New System.Drawing.Point(0, 0)
        Me.LayoutNekretnine.Name = "LayoutNekretnine"
        Me.LayoutNekretnine.Size = New System.Drawing.Size(733, 331)
        'lblGrupaRealUsluge
        Me.lblGrupaRealUsluge.Control = Me.ComboGrupaUsluge
        Me.lblGrupaRealUsluge.CustomizationFormText = "lblGrupaRealUsluge"
        Me.lblGrupaRealUsluge.Location = New System.Drawing.Point(0, 0)
        Me.lblGrupaRealUsluge.Name = "lblGrupaRealUsluge"
        Me.lblGrupaRealUsluge.Size = New System.Drawing.Size(733, 24)
        Me.lblGrupaRealUsluge.TextSize = New System.Drawing.Size(101, 13)
        'lblVrstaUslugeReal
        Me.lblVrstaUslugeReal.Control = Me.ComboVrstaUslugeReal
        Me.lblVrstaUslugeReal.CustomizationFormText = "lblVrstaUslugeReal"
        Me.lblVrstaUslugeReal.Location = New System.Drawing.Point(0, 24)
        Me.lblVrstaUslugeReal.Name = "lblVrstaUslugeReal"
        Me.lblVrstaUslugeReal.Size = New System.Drawing.Size(733, 307)
        Me.lblVrstaUslugeReal.TextSize = New System.Drawing.Size(101, 13)
        'LayoutDokumentacija
        Me.LayoutDokumentacija.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3})
        Me.LayoutDokumentacija.Location = New System.Drawing.Point(0, 0)
        Me.LayoutDokumentacija.Name = "LayoutDokumentacija"
        Me.LayoutDokumentacija.Size = New System.Drawing.Size(733, 331)
        'LayoutControlItem3
        Me.LayoutControlItem3.Control = Me.GCDocs
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(733, 331)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        'lbnKontoPrihoda
        Me.lbnKontoPrihoda.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnKontoPrihoda.Location = New System.Drawing.Point(303, 139)
        Me.lbnKontoPrihoda.Name = "lbnKontoPrihoda"
        Me.lbnKontoPrihoda.Size = New System.Drawing.Size(439, 17)
        Me.lbnKontoPrihoda.TabIndex = 4
        Me.lbnKontoPrihoda.Text = "lbnKontoPrihoda"
        'lblKontoPrihoda
        Me.lblKontoPrihoda.Location = New System.Drawing.Point(7, 141)
        Me.lblKontoPrihoda.Name = "lblKontoPrihoda"
        Me.lblKontoPrihoda.Size = New System.Drawing.Size(74, 13)
        Me.lblKontoPrihoda.TabIndex = 3
        Me.lblKontoPrihoda.Text = "lblKontoPrihoda"
        'txtKontoPrihoda
        Me.txtKontoPrihoda.Enabled = False
        Me.txtKontoPrihoda.EnterMoveNextControl = True
        Me.txtKontoPrihoda.Location = New System.Drawing.Point(180, 138)
        Me.txtKontoPrihoda.Name = "txtKontoPrihoda"
        Me.txtKontoPrihoda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPrihoda.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPrihoda.Properties.MaxLength = 10
        Me.txtKontoPrihoda.Size = New System.Drawing.Size(117, 20)
        Me.txtKontoPrihoda.TabIndex = 2
        'GCVrsta
        Me.GCVrsta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCVrsta.Controls.Add(Me.RGVrsta)
        Me.GCVrsta.Location = New System.Drawing.Point(5, 81)
        Me.GCVrsta.Name = "GCVrsta"
        Me.GCVrsta.Size = New System.Drawing.Size(752, 52)
        Me.GCVrsta.TabIndex = 1
        Me.GCVrsta.Text = "GCVrsta"
        'RGVrsta
        Me.RGVrsta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RGVrsta.EditValue = 346
        Me.RGVrsta.EnterMoveNextControl = True
        Me.RGVrsta.Location = New System.Drawing.Point(2, 23)
        Me.RGVrsta.Name = "RGVrsta"
        Me.RGVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RGVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.RGVrsta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RGVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(346, "artiKaL"), New DevExpress.XtraEditors.Controls.RadioGroupItem(347, "usLugA"), New DevExpress.XtraEditors.Controls.RadioGroupItem(348, "proIzVodi")})
        Me.RGVrsta.Size = New System.Drawing.Size(748, 27)
        Me.RGVrsta.TabIndex = 0
        'LayoutControl1
        Me.LayoutControl1.Controls.Add(Me.txtNaziv)
        Me.LayoutControl1.Controls.Add(Me.ceAktivno)
        Me.LayoutControl1.Controls.Add(Me.btnPreuzmiZadnji)
        Me.LayoutControl1.Controls.Add(Me.txtSifra)
        Me.LayoutControl1.Controls.Add(Me.btnZamjeniSifru)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 2)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsFocus.AllowFocusTabbedGroups = False
        Me.LayoutControl1.OptionsView.UseDefaultDragAndDropRendering = False
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(759, 73)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        'txtNaziv
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(60, 38)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.MaxLength = 100
        Me.txtNaziv.Size = New System.Drawing.Size(600, 20)
        Me.txtNaziv.StyleController = Me.LayoutControl1
        Me.txtNaziv.TabIndex = 9
        'ceAktivno
        Me.ceAktivno.Location = New System.Drawing.Point(664, 12)
        Me.ceAktivno.Name = "ceAktivno"
        Me.ceAktivno.Properties.Caption = "ceAktivno"
        Me.ceAktivno.Size = New System.Drawing.Size(83, 20)
        Me.ceAktivno.StyleController = Me.LayoutControl1
        Me.ceAktivno.TabIndex = 7
        Me.ceAktivno.TabStop = False
        'btnPreuzmiZadnji
        Me.btnPreuzmiZadnji.Location = New System.Drawing.Point(301, 12)
        Me.btnPreuzmiZadnji.Name = "btnPreuzmiZadnji"
        Me.btnPreuzmiZadnji.Size = New System.Drawing.Size(50, 22)
        Me.btnPreuzmiZadnji.StyleController = Me.LayoutControl1
        ToolTipTitleItem1.Text = "Preuzimanje podatka od prethodnog artikla"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Ukoliko ste već snimili jedan Artikal/Uslugu ovdje peuzimate sve podatke o njemu."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnPreuzmiZadnji.SuperTip = SuperToolTip1
        Me.btnPreuzmiZadnji.TabIndex = 6
        Me.btnPreuzmiZadnji.TabStop = False
        Me.btnPreuzmiZadnji.Text = ">>>"
        'txtSifra
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(60, 12)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 13
        Me.txtSifra.Size = New System.Drawing.Size(190, 20)
        Me.txtSifra.StyleController = Me.LayoutControl1
        Me.txtSifra.TabIndex = 4
        'btnZamjeniSifru
        Me.btnZamjeniSifru.Location = New System.Drawing.Point(254, 12)
        Me.btnZamjeniSifru.Name = "btnZamjeniSifru"
        Me.btnZamjeniSifru.Size = New System.Drawing.Size(43, 22)
        Me.btnZamjeniSifru.StyleController = Me.LayoutControl1
        ToolTipTitleItem2.Text = "Zamjena Šifre"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Ovdje unosite novu šifru za Artikal/Uslugu i program će je promijeniti kroz sve dok" &
    "umente na kojima se Artikal/Usluga pojavljuju."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnZamjeniSifru.SuperTip = SuperToolTip2
        Me.btnZamjeniSifru.TabIndex = 5
        Me.btnZamjeniSifru.TabStop = False
        Me.btnZamjeniSifru.Text = "..."
        Me.btnZamjeniSifru.ToolTipController = Me.ToolTipSuperTip
        'ToolTipSuperTip
        Me.ToolTipSuperTip.AutoPopDelay = 8000
        Me.ToolTipSuperTip.InitialDelay = 250
        Me.ToolTipSuperTip.Rounded = True
        Me.ToolTipSuperTip.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        'LayoutControlGroup1
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblSifra, Me.Aktivno, Me.cmdPromjenaSifre, Me.cmdPreuzmiZadnji, Me.EmptySpaceItem1, Me.lblNaziv})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(759, 73)
        Me.LayoutControlGroup1.TextVisible = False
        'lblSifra
        Me.lblSifra.Control = Me.txtSifra
        Me.lblSifra.CustomizationFormText = "lblSifra"
        Me.lblSifra.Location = New System.Drawing.Point(0, 0)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(242, 26)
        Me.lblSifra.TextSize = New System.Drawing.Size(36, 13)
        'Aktivno
        Me.Aktivno.Control = Me.ceAktivno
        Me.Aktivno.CustomizationFormText = "LayoutControlItem3"
        Me.Aktivno.Location = New System.Drawing.Point(652, 0)
        Me.Aktivno.Name = "Aktivno"
        Me.Aktivno.Size = New System.Drawing.Size(87, 53)
        Me.Aktivno.TextSize = New System.Drawing.Size(0, 0)
        Me.Aktivno.TextVisible = False
        'cmdPromjenaSifre
        Me.cmdPromjenaSifre.Control = Me.btnZamjeniSifru
        Me.cmdPromjenaSifre.CustomizationFormText = "LayoutControlItem1"
        Me.cmdPromjenaSifre.Location = New System.Drawing.Point(242, 0)
        Me.cmdPromjenaSifre.Name = "cmdPromjenaSifre"
        Me.cmdPromjenaSifre.Size = New System.Drawing.Size(47, 26)
        Me.cmdPromjenaSifre.TextSize = New System.Drawing.Size(0, 0)
        Me.cmdPromjenaSifre.TextVisible = False
        'cmdPreuzmiZadnji
        Me.cmdPreuzmiZadnji.Control = Me.btnPreuzmiZadnji
        Me.cmdPreuzmiZadnji.CustomizationFormText = "LayoutControlItem2"
        Me.cmdPreuzmiZadnji.Location = New System.Drawing.Point(289, 0)
        Me.cmdPreuzmiZadnji.Name = "cmdPreuzmiZadnji"
        Me.cmdPreuzmiZadnji.Size = New System.Drawing.Size(54, 26)
        Me.cmdPreuzmiZadnji.TextSize = New System.Drawing.Size(0, 0)
        Me.cmdPreuzmiZadnji.TextVisible = False
        'EmptySpaceItem1
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(343, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(309, 26)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        'lblNaziv
        Me.lblNaziv.Control = Me.txtNaziv
        Me.lblNaziv.CustomizationFormText = "lblNaziv"
        Me.lblNaziv.Location = New System.Drawing.Point(0, 26)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(652, 27)
        Me.lblNaziv.TextSize = New System.Drawing.Size(36, 13)
        'gcImport
        Me.gcImport.Controls.Add(Me.cboAce)
        Me.gcImport.Controls.Add(Me.lblCodeImport)
        Me.gcImport.Controls.Add(Me.btnPregled)
        Me.gcImport.Controls.Add(Me.btnOtkazImport)
        Me.gcImport.Controls.Add(Me.chkHeader)
        Me.gcImport.Controls.Add(Me.btnBrowse)
        Me.gcImport.Controls.Add(Me.txtDatoteka)
        Me.gcImport.Controls.Add(Me.lblOdabirDatoteke)
        Me.gcImport.Location = New System.Drawing.Point(800, 137)
        Me.gcImport.Name = "gcImport"
        Me.gcImport.Size = New System.Drawing.Size(375, 220)
        Me.gcImport.TabIndex = 20
        Me.gcImport.Text = "Import"
        Me.gcImport.Visible = False
        'cboAce
        Me.cboAce.EnterMoveNextControl = True
        Me.cboAce.Location = New System.Drawing.Point(4, 105)
        Me.cboAce.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboAce.Name = "cboAce"
        Me.cboAce.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboAce.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboAce.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAce.Properties.NullText = ""
        Me.cboAce.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboAce.Properties.ShowFooter = False
        Me.cboAce.Properties.ShowHeader = False
        Me.cboAce.Size = New System.Drawing.Size(70, 20)
        Me.cboAce.TabIndex = 51
        Me.cboAce.Visible = False
        'lblCodeImport
        Me.lblCodeImport.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblCodeImport.Appearance.Options.UseBackColor = True
        Me.lblCodeImport.Location = New System.Drawing.Point(183, 184)
        Me.lblCodeImport.Name = "lblCodeImport"
        Me.lblCodeImport.Size = New System.Drawing.Size(67, 13)
        Me.lblCodeImport.TabIndex = 8
        Me.lblCodeImport.Text = "lblCodeImport"
        Me.lblCodeImport.Visible = False
        'btnPregled
        Me.btnPregled.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPregled.Location = New System.Drawing.Point(258, 183)
        Me.btnPregled.Name = "btnPregled"
        Me.btnPregled.Size = New System.Drawing.Size(112, 32)
        Me.btnPregled.TabIndex = 6
        Me.btnPregled.Text = "pregled"
        'btnOtkazImport
        Me.btnOtkazImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazImport.Location = New System.Drawing.Point(5, 183)
        Me.btnOtkazImport.Name = "btnOtkazImport"
        Me.btnOtkazImport.Size = New System.Drawing.Size(112, 32)
        Me.btnOtkazImport.TabIndex = 7
        Me.btnOtkazImport.Text = "otaz"
        'chkHeader
        Me.chkHeader.EditValue = True
        Me.chkHeader.EnterMoveNextControl = True
        Me.chkHeader.Location = New System.Drawing.Point(16, 79)
        Me.chkHeader.Name = "chkHeader"
        Me.chkHeader.Properties.Caption = "Excel ima header"
        Me.chkHeader.Size = New System.Drawing.Size(241, 20)
        Me.chkHeader.TabIndex = 3
        'btnBrowse
        Me.btnBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowse.Location = New System.Drawing.Point(339, 52)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(31, 21)
        Me.btnBrowse.TabIndex = 2
        Me.btnBrowse.Text = "..."
        'txtDatoteka
        Me.txtDatoteka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDatoteka.Location = New System.Drawing.Point(5, 53)
        Me.txtDatoteka.Name = "txtDatoteka"
        Me.txtDatoteka.Size = New System.Drawing.Size(328, 20)
        Me.txtDatoteka.TabIndex = 1
        'lblOdabirDatoteke
        Me.lblOdabirDatoteke.Location = New System.Drawing.Point(5, 34)
        Me.lblOdabirDatoteke.Name = "lblOdabirDatoteke"
        Me.lblOdabirDatoteke.Size = New System.Drawing.Size(86, 13)
        Me.lblOdabirDatoteke.TabIndex = 0
        Me.lblOdabirDatoteke.Text = "lblOdabirDatoteke"
        'OpenFD
        Me.OpenFD.FileName = "OpenFileDialog1"
        'SaveFD
        Me.SaveFD.DefaultExt = "sif"
        Me.SaveFD.FileName = "Artikli.sif"
        Me.SaveFD.Filter = "SIF Files (*.sif)|*.sif"
        'ArtikliForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(895, 562)
        Me.Controls.Add(Me.gcImport)
        Me.Controls.Add(Me.PNL)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("ArtikliForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 550)
        Me.Name = "ArtikliForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ArtikliForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL.ResumeLayout(False)
        Me.PNL.PerformLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.txtCarinskaTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInstrukcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaniTrajanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMasaBruto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceZapremina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMasaNeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGarancija.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUvoznik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProizvodjac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpGrupa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKatBr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mruZamjenski.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCDocs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmdDoc.ResumeLayout(False)
        CType(Me.GVDocs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFZO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrigBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mruBrend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MRURang.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MRUMarka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAmbalazaCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAmbalazaKapacitet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHTMLOPIS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDrzavaPorijekla.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPakovanje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceTrosarina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKalo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgArtikal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSklad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewSklad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboVrstaUslugeReal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboGrupaUsluge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutOsnovno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNaziv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKatBr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTarifa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGrupa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProizvodjac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUvoznik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nazivProizvodjac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nazivUvoznik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGarancija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBarkodovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMasaNeto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapremina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMasaBruto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDaniTrajanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZamjenski, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInstrukcije, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCarinskaTarifa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nazivCarinskeTarife, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutOstalo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Skladista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OdabirSlike, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHTMLOPIS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmbalazaKapacitet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAmbalazaCijena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMarka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBrend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTrosarina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPakovanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKalo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOrigBroj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDrzavaPorijekla, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFZO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTekDok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutNekretnine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGrupaRealUsluge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVrstaUslugeReal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutDokumentacija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoPrihoda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCVrsta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCVrsta.ResumeLayout(False)
        CType(Me.RGVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Aktivno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdPromjenaSifre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdPreuzmiZadnji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNaziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcImport.ResumeLayout(False)
        Me.gcImport.PerformLayout()
        CType(Me.cboAce.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
