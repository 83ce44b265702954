Partial Class RadniNalogForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RadniNalogForm))
        Dim TrackBarLabel5 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel1 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel2 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel3 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel4 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel6 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel7 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel8 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel9 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel10 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel11 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Me.TLV = New DevExpress.XtraTreeList.TreeList()
        Me.tlvSKL_ID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvSKL_NAZIV = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvVrstaPrava = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvParentID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlv_SamoOpis = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.imageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_view = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_NewTemp = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_SerBr = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Lokacije = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Rokovi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_PregledPomocneEvidencije = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_CijepanjeRN = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_DodavanjeNaimenovanja = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_RazduzivanjeNaimenovanja = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_TKM = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_PopisDokumenata = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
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
        Me.RepositoryItemProgress = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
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
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.cmStavke = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_SerBrStavke = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_lokacijeStavke = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_UCDStavke = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_RokoviStavke = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_updateNC_jedna = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_updateNC_sve = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.colRMS_ROK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnPrintLabele = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintKomentariUCD = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintNalogSkladistu = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintNalogSkladistu2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintTrebovanje = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintJedinicniNalog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintNormativ = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintRNZbirno = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKalkulacija = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKalkulacijeL = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKalkulacijaMPC = New DevExpress.XtraBars.BarButtonItem()
        Me.btlPrintMultiple = New DevExpress.XtraBars.BarButtonItem()
        Me.MyBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnSnimiIzgledForme = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVratiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiStaZatvori = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.subMenuImporti = New DevExpress.XtraBars.BarSubItem()
        Me.btnImportGS = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportJedinicneDeklaracije = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportKolicinskeDeklaracije = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCijepanjeRN = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProvjeraStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRasporedMaterijala = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDodavanjeNaimenovanja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisiRNizDenvnihFaktura = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRazduzivanjeNaimenovanja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGenerisanjeSkarta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProvjeraPorijekla = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOdPrijenosnica = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDostupnostMaterijala = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMaterijaliPoDokumentu = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.TrackBar = New DevExpress.XtraEditors.TrackBarControl()
        Me.cePoNormativu = New DevExpress.XtraEditors.CheckEdit()
        Me.btnNoviArtikal = New DevExpress.XtraEditors.SimpleButton()
        Me.GCArtikli = New DevExpress.XtraGrid.GridControl()
        Me.GVArtikli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MARZA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZPOS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LookUpSkladistaNa = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlSta = New DevExpress.XtraEditors.SplitContainerControl()
        Me.lblRok = New DevExpress.XtraEditors.LabelControl()
        Me.deRok = New DevExpress.XtraEditors.DateEdit()
        Me.ceKomOtpadPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKomOtpadKOM = New DevExpress.XtraEditors.LabelControl()
        Me.ceKomOtpadKOM = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPostotakUdjela = New DevExpress.XtraEditors.LabelControl()
        Me.cePostotakUdjela = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNV = New DevExpress.XtraEditors.LabelControl()
        Me.ceNV = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKoeficijentKolicine = New DevExpress.XtraEditors.LabelControl()
        Me.ceKoeficijentKolicine = New DevExpress.XtraEditors.CalcEdit()
        Me.LookUpZaSifru = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblZaSifru = New DevExpress.XtraEditors.LabelControl()
        Me.lblMarza = New DevExpress.XtraEditors.LabelControl()
        Me.ceMarza = New DevExpress.XtraEditors.CalcEdit()
        Me.lblVPC = New DevExpress.XtraEditors.LabelControl()
        Me.ceVPC = New DevExpress.XtraEditors.CalcEdit()
        Me.gcStanja = New DevExpress.XtraEditors.GroupControl()
        Me.ProgressStanja = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.lbnTekuceStanje = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKnjigStanje = New DevExpress.XtraEditors.LabelControl()
        Me.lblTekuceStanje = New DevExpress.XtraEditors.LabelControl()
        Me.lblKnjigStanje = New DevExpress.XtraEditors.LabelControl()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.btnSnimiSta = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupStavke = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.txtPorez = New DevExpress.XtraEditors.TextEdit()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorezPos = New DevExpress.XtraEditors.TextEdit()
        Me.txtTarifa = New DevExpress.XtraEditors.TextEdit()
        Me.lblTarifa = New DevExpress.XtraEditors.LabelControl()
        Me.lblCijenaSa = New DevExpress.XtraEditors.LabelControl()
        Me.lblNC = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.ceNC = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMPC = New DevExpress.XtraEditors.CalcEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PrintableComponentLink2 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.ceVrijednostUsluge = New DevExpress.XtraEditors.CalcEdit()
        Me.lblVrijednostUsluge = New DevExpress.XtraEditors.LabelControl()
        Me.lblSkladKomOtpada = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpKomSkladiste = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblOznaka = New DevExpress.XtraEditors.LabelControl()
        Me.txtOznaka = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatumZavrsetka = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumZavrsetka = New DevExpress.XtraEditors.DateEdit()
        Me.lblUgovor = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpUgovori = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtPrateciDok = New DevExpress.XtraEditors.TextEdit()
        Me.lblPrateciDOk = New DevExpress.XtraEditors.LabelControl()
        Me.txtTKM = New DevExpress.XtraEditors.TextEdit()
        Me.lblTKM = New DevExpress.XtraEditors.LabelControl()
        Me.lbnZaKupca = New DevExpress.XtraEditors.LabelControl()
        Me.txtZaKupca = New DevExpress.XtraEditors.TextEdit()
        Me.lblZaKupca = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.gcProgres = New DevExpress.XtraEditors.GroupControl()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel1.SuspendLayout()
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel2.SuspendLayout()
        Me.SCC.SuspendLayout()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmStavke.SuspendLayout()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePoNormativu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCArtikli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVArtikli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpSkladistaNa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.Panel2.SuspendLayout()
        Me.pnlSta.SuspendLayout()
        CType(Me.deRok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKomOtpadPosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKomOtpadKOM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePostotakUdjela.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKoeficijentKolicine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpZaSifru.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMarza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcStanja, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcStanja.SuspendLayout()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.ceVrijednostUsluge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpKomSkladiste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumZavrsetka.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumZavrsetka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpUgovori.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrateciDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTKM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZaKupca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcProgres, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcProgres.SuspendLayout()
        Me.SuspendLayout()
        '
        'TLV
        '
        Me.TLV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TLV.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.tlvSKL_ID, Me.tlvSKL_NAZIV, Me.tlvVrstaPrava, Me.tlvID, Me.tlvParentID, Me.tlv_SamoOpis})
        Me.TLV.Cursor = System.Windows.Forms.Cursors.Default
        Me.TLV.Location = New System.Drawing.Point(3, 3)
        Me.TLV.Name = "TLV"
        Me.TLV.OptionsBehavior.Editable = False
        Me.TLV.OptionsMenu.EnableColumnMenu = False
        Me.TLV.OptionsMenu.EnableFooterMenu = False
        Me.TLV.OptionsView.ShowColumns = False
        Me.TLV.OptionsView.ShowHorzLines = False
        Me.TLV.OptionsView.ShowIndicator = False
        Me.TLV.OptionsView.ShowVertLines = False
        Me.TLV.SelectImageList = Me.imageCollection1
        Me.TLV.Size = New System.Drawing.Size(203, 568)
        Me.TLV.TabIndex = 3
        '
        'tlvSKL_ID
        '
        Me.tlvSKL_ID.FieldName = "SKL_ID"
        Me.tlvSKL_ID.Name = "tlvSKL_ID"
        Me.tlvSKL_ID.OptionsColumn.AllowEdit = False
        Me.tlvSKL_ID.OptionsColumn.AllowFocus = False
        Me.tlvSKL_ID.OptionsColumn.AllowSort = False
        Me.tlvSKL_ID.OptionsColumn.FixedWidth = True
        Me.tlvSKL_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvSKL_NAZIV
        '
        Me.tlvSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.tlvSKL_NAZIV.MinWidth = 34
        Me.tlvSKL_NAZIV.Name = "tlvSKL_NAZIV"
        Me.tlvSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowSort = False
        Me.tlvSKL_NAZIV.Visible = True
        Me.tlvSKL_NAZIV.VisibleIndex = 0
        '
        'tlvVrstaPrava
        '
        Me.tlvVrstaPrava.Caption = "TreeListColumn1"
        Me.tlvVrstaPrava.FieldName = "VrstaPrava"
        Me.tlvVrstaPrava.Name = "tlvVrstaPrava"
        Me.tlvVrstaPrava.OptionsColumn.AllowEdit = False
        Me.tlvVrstaPrava.OptionsColumn.AllowFocus = False
        Me.tlvVrstaPrava.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvID
        '
        Me.tlvID.Caption = "TreeListColumn1"
        Me.tlvID.FieldName = "ID"
        Me.tlvID.Name = "tlvID"
        Me.tlvID.OptionsColumn.AllowEdit = False
        Me.tlvID.OptionsColumn.AllowFocus = False
        Me.tlvID.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvParentID
        '
        Me.tlvParentID.Caption = "TreeListColumn1"
        Me.tlvParentID.FieldName = "ParentID"
        Me.tlvParentID.Name = "tlvParentID"
        Me.tlvParentID.OptionsColumn.AllowEdit = False
        Me.tlvParentID.OptionsColumn.AllowFocus = False
        Me.tlvParentID.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlv_SamoOpis
        '
        Me.tlv_SamoOpis.FieldName = "SAMOOPIS"
        Me.tlv_SamoOpis.Name = "tlv_SamoOpis"
        Me.tlv_SamoOpis.OptionsColumn.ShowInCustomizationForm = False
        '
        'imageCollection1
        '
        Me.imageCollection1.ImageStream = CType(resources.GetObject("imageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imageCollection1.Images.SetKeyName(0, "Info.png")
        Me.imageCollection1.Images.SetKeyName(1, "Folder_Closed.png")
        Me.imageCollection1.Images.SetKeyName(2, "Folder_Opened.png")
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(888, 12)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 19
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboGodina)
        Me.GroupControl2.Location = New System.Drawing.Point(212, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(193, 54)
        Me.GroupControl2.TabIndex = 18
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
        Me.SCC.Location = New System.Drawing.Point(212, 60)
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
        Me.SCC.Size = New System.Drawing.Size(779, 473)
        Me.SCC.SplitterPosition = 176
        Me.SCC.TabIndex = 52
        Me.SCC.Text = "SplitContainerControl1"
        '
        'GCZag
        '
        Me.GCZag.ContextMenuStrip = Me.cm
        Me.GCZag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCZag.Location = New System.Drawing.Point(0, 0)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo, Me.RepositoryItemProgress})
        Me.GCZag.Size = New System.Drawing.Size(779, 176)
        Me.GCZag.TabIndex = 1
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm
        '
        Me.cm.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripMenuItem1, Me.cm_new, Me.cm_NewTemp, Me.cm_Brisi, Me.ToolStripMenuItem2, Me.cm_SerBr, Me.cm_Lokacije, Me.cm_Rokovi, Me.ToolStripSeparator2, Me.cm_PregledPomocneEvidencije, Me.cm_CijepanjeRN, Me.cm_DodavanjeNaimenovanja, Me.cm_RazduzivanjeNaimenovanja, Me.ToolStripMenuItem3, Me.cm_TKM, Me.cm_PopisDokumenata})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(246, 366)
        '
        'cm_view
        '
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(245, 26)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(242, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(245, 26)
        Me.cm_new.Text = "cm_new"
        '
        'cm_NewTemp
        '
        Me.cm_NewTemp.Image = CType(resources.GetObject("cm_NewTemp.Image"), System.Drawing.Image)
        Me.cm_NewTemp.Name = "cm_NewTemp"
        Me.cm_NewTemp.Size = New System.Drawing.Size(245, 26)
        Me.cm_NewTemp.Text = "cm_NewTemp"
        '
        'cm_Brisi
        '
        Me.cm_Brisi.Image = CType(resources.GetObject("cm_Brisi.Image"), System.Drawing.Image)
        Me.cm_Brisi.Name = "cm_Brisi"
        Me.cm_Brisi.Size = New System.Drawing.Size(245, 26)
        Me.cm_Brisi.Text = "cm_Brisi"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(242, 6)
        '
        'cm_SerBr
        '
        Me.cm_SerBr.Image = CType(resources.GetObject("cm_SerBr.Image"), System.Drawing.Image)
        Me.cm_SerBr.Name = "cm_SerBr"
        Me.cm_SerBr.Size = New System.Drawing.Size(245, 26)
        Me.cm_SerBr.Text = "cm_SerBr"
        '
        'cm_Lokacije
        '
        Me.cm_Lokacije.Image = CType(resources.GetObject("cm_Lokacije.Image"), System.Drawing.Image)
        Me.cm_Lokacije.Name = "cm_Lokacije"
        Me.cm_Lokacije.Size = New System.Drawing.Size(245, 26)
        Me.cm_Lokacije.Text = "cm_Lokacije"
        '
        'cm_Rokovi
        '
        Me.cm_Rokovi.Image = CType(resources.GetObject("cm_Rokovi.Image"), System.Drawing.Image)
        Me.cm_Rokovi.Name = "cm_Rokovi"
        Me.cm_Rokovi.Size = New System.Drawing.Size(245, 26)
        Me.cm_Rokovi.Text = "cm_Rokovi"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(242, 6)
        '
        'cm_PregledPomocneEvidencije
        '
        Me.cm_PregledPomocneEvidencije.Image = CType(resources.GetObject("cm_PregledPomocneEvidencije.Image"), System.Drawing.Image)
        Me.cm_PregledPomocneEvidencije.Name = "cm_PregledPomocneEvidencije"
        Me.cm_PregledPomocneEvidencije.Size = New System.Drawing.Size(245, 26)
        Me.cm_PregledPomocneEvidencije.Text = "cm_PregledPomocneEvidencije"
        '
        'cm_CijepanjeRN
        '
        Me.cm_CijepanjeRN.Image = CType(resources.GetObject("cm_CijepanjeRN.Image"), System.Drawing.Image)
        Me.cm_CijepanjeRN.Name = "cm_CijepanjeRN"
        Me.cm_CijepanjeRN.Size = New System.Drawing.Size(245, 26)
        Me.cm_CijepanjeRN.Text = "cm_CijepanjeRN"
        '
        'cm_DodavanjeNaimenovanja
        '
        Me.cm_DodavanjeNaimenovanja.Image = CType(resources.GetObject("cm_DodavanjeNaimenovanja.Image"), System.Drawing.Image)
        Me.cm_DodavanjeNaimenovanja.Name = "cm_DodavanjeNaimenovanja"
        Me.cm_DodavanjeNaimenovanja.Size = New System.Drawing.Size(245, 26)
        Me.cm_DodavanjeNaimenovanja.Text = "cm_DodavanjeNaimenovanja"
        '
        'cm_RazduzivanjeNaimenovanja
        '
        Me.cm_RazduzivanjeNaimenovanja.Image = CType(resources.GetObject("cm_RazduzivanjeNaimenovanja.Image"), System.Drawing.Image)
        Me.cm_RazduzivanjeNaimenovanja.Name = "cm_RazduzivanjeNaimenovanja"
        Me.cm_RazduzivanjeNaimenovanja.Size = New System.Drawing.Size(245, 26)
        Me.cm_RazduzivanjeNaimenovanja.Text = "cm_RazduzivanjeNaimenovanja"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(242, 6)
        '
        'cm_TKM
        '
        Me.cm_TKM.Image = CType(resources.GetObject("cm_TKM.Image"), System.Drawing.Image)
        Me.cm_TKM.Name = "cm_TKM"
        Me.cm_TKM.Size = New System.Drawing.Size(245, 26)
        Me.cm_TKM.Text = "cm_TKM"
        '
        'cm_PopisDokumenata
        '
        Me.cm_PopisDokumenata.Image = CType(resources.GetObject("cm_PopisDokumenata.Image"), System.Drawing.Image)
        Me.cm_PopisDokumenata.Name = "cm_PopisDokumenata"
        Me.cm_PopisDokumenata.Size = New System.Drawing.Size(245, 26)
        Me.cm_PopisDokumenata.Text = "cm_PopisDokumenata"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colDOCFLAG, Me.colRMZ_SKLADISTE, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colProizvodi, Me.colRMZ_VD, Me.colRMZ_PodVD, Me.colRMZ_KNJIZENO, Me.colRMZ_VN, Me.colRMZ_NALOG, Me.colRMZ_DATNALOG, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_OTAC_ID, Me.colRMZ_DDC, Me.colRMZ_SKLADISTE2, Me.colSkladisteNaziv2, Me.colRMZ_POS_SMJENA, Me.colRMZ_PARTNER, Me.colPARTNERNAZIV, Me.colRMZ_TKM, Me.colRMZ_DOKPRATECI, Me.colRMZ_STATUS, Me.colRMZ_DATDOKPRATECI, Me.colOznaka, Me.colRMZ_REAL_UGOVORID, Me.colRMZ_STATVRIJEDNOST, Me.colRMZ_ISPORUKA_NACIN, Me.colRMZ_FAKIZNOS, Me.colRMZ_FAKPOPUST, Me.colRMZ_NAPOMENA})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupCount = 1
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_SKLADISTE", Nothing, "", 0)})
        Me.GVZag.IndicatorWidth = 30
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
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_SKLADISTE, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DATDOK, DevExpress.Data.ColumnSortOrder.Descending)})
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
        Me.colDOCFLAG.VisibleIndex = 0
        Me.colDOCFLAG.Width = 39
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
        Me.colRMZ_DOK.VisibleIndex = 1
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
        Me.colRMZ_DATDOK.VisibleIndex = 2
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
        Me.colProizvodi.VisibleIndex = 3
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
        Me.colRMZ_OBRJED.VisibleIndex = 4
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
        Me.colOBRJEDNAZIV.VisibleIndex = 5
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
        Me.colRMZ_SKLADISTE2.VisibleIndex = 6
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
        Me.colRMZ_POS_SMJENA.VisibleIndex = 7
        Me.colRMZ_POS_SMJENA.Width = 98
        '
        'RepositoryItemProgress
        '
        Me.RepositoryItemProgress.EndColor = System.Drawing.Color.Green
        Me.RepositoryItemProgress.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.RepositoryItemProgress.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RepositoryItemProgress.Name = "RepositoryItemProgress"
        Me.RepositoryItemProgress.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        Me.RepositoryItemProgress.ReadOnly = True
        Me.RepositoryItemProgress.ShowTitle = True
        Me.RepositoryItemProgress.StartColor = System.Drawing.Color.Red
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
        'GCSta
        '
        Me.GCSta.ContextMenuStrip = Me.cmStavke
        Me.GCSta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(779, 287)
        Me.GCSta.TabIndex = 2
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'cmStavke
        '
        Me.cmStavke.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cmStavke.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_SerBrStavke, Me.cm_lokacijeStavke, Me.cm_UCDStavke, Me.cm_RokoviStavke, Me.ToolStripSeparator1, Me.cm_updateNC_jedna, Me.cm_updateNC_sve})
        Me.cmStavke.Name = "cmStavke"
        Me.cmStavke.Size = New System.Drawing.Size(189, 166)
        '
        'cm_SerBrStavke
        '
        Me.cm_SerBrStavke.Image = CType(resources.GetObject("cm_SerBrStavke.Image"), System.Drawing.Image)
        Me.cm_SerBrStavke.Name = "cm_SerBrStavke"
        Me.cm_SerBrStavke.Size = New System.Drawing.Size(188, 26)
        Me.cm_SerBrStavke.Text = "cm_SerBrStavke"
        '
        'cm_lokacijeStavke
        '
        Me.cm_lokacijeStavke.Image = CType(resources.GetObject("cm_lokacijeStavke.Image"), System.Drawing.Image)
        Me.cm_lokacijeStavke.Name = "cm_lokacijeStavke"
        Me.cm_lokacijeStavke.Size = New System.Drawing.Size(188, 26)
        Me.cm_lokacijeStavke.Text = "cm_lokacijeStavke"
        '
        'cm_UCDStavke
        '
        Me.cm_UCDStavke.Image = CType(resources.GetObject("cm_UCDStavke.Image"), System.Drawing.Image)
        Me.cm_UCDStavke.Name = "cm_UCDStavke"
        Me.cm_UCDStavke.Size = New System.Drawing.Size(188, 26)
        Me.cm_UCDStavke.Text = "cm_UCDStavke"
        '
        'cm_RokoviStavke
        '
        Me.cm_RokoviStavke.Image = CType(resources.GetObject("cm_RokoviStavke.Image"), System.Drawing.Image)
        Me.cm_RokoviStavke.Name = "cm_RokoviStavke"
        Me.cm_RokoviStavke.Size = New System.Drawing.Size(188, 26)
        Me.cm_RokoviStavke.Text = "cm_RokoviStavke"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(185, 6)
        '
        'cm_updateNC_jedna
        '
        Me.cm_updateNC_jedna.Image = CType(resources.GetObject("cm_updateNC_jedna.Image"), System.Drawing.Image)
        Me.cm_updateNC_jedna.Name = "cm_updateNC_jedna"
        Me.cm_updateNC_jedna.Size = New System.Drawing.Size(188, 26)
        Me.cm_updateNC_jedna.Text = "cm_updateNC_jedna"
        '
        'cm_updateNC_sve
        '
        Me.cm_updateNC_sve.Image = CType(resources.GetObject("cm_updateNC_sve.Image"), System.Drawing.Image)
        Me.cm_updateNC_sve.Name = "cm_updateNC_sve"
        Me.cm_updateNC_sve.Size = New System.Drawing.Size(188, 26)
        Me.cm_updateNC_sve.Text = "cm_updateNC_sve"
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colRMS_IZLAZ, Me.colRMS_NC, Me.colRMS_IZLAZNV, Me.colRMS_TARIFA, Me.colRMS_POREZ, Me.colRMS_STATUS, Me.colRMS_OTACID, Me.colART_ZAMJENSKI, Me.colART_CARINSKATARIFA, Me.colRMS_POS_UDIOZAVODA, Me.colRMS_UNESENIBARKOD, Me.colRMS_VPC, Me.colRMS_IZLAZVPV, Me.colRMS_ROK})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.IndicatorWidth = 30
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
        'colRMS_ROK
        '
        Me.colRMS_ROK.Caption = "rok"
        Me.colRMS_ROK.FieldName = "RMS_ROK"
        Me.colRMS_ROK.Name = "colRMS_ROK"
        Me.colRMS_ROK.OptionsColumn.AllowEdit = False
        Me.colRMS_ROK.OptionsColumn.AllowFocus = False
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(539, 539)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(103, 32)
        Me.btnKnjizi.TabIndex = 58
        Me.btnKnjizi.Text = "btnKnjizi"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(321, 539)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 57
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintLabele), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintKomentariUCD, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintNalogSkladistu, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintNalogSkladistu2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintTrebovanje), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintJedinicniNalog), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintNormativ), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintRNZbirno), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKalkulacija), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKalkulacijeL), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKalkulacijaMPC), New DevExpress.XtraBars.LinkPersistInfo(Me.btlPrintMultiple, True)})
        Me.PopupPrint.Manager = Me.MyBarManager
        Me.PopupPrint.Name = "PopupPrint"
        '
        'btnPrintLabele
        '
        Me.btnPrintLabele.Caption = "btnPrintLabele"
        Me.btnPrintLabele.Id = 8
        Me.btnPrintLabele.Name = "btnPrintLabele"
        '
        'btnPrintKomentariUCD
        '
        Me.btnPrintKomentariUCD.Caption = "btnPrintKomentariUCD"
        Me.btnPrintKomentariUCD.Id = 3
        Me.btnPrintKomentariUCD.Name = "btnPrintKomentariUCD"
        '
        'btnPrintNalogSkladistu
        '
        Me.btnPrintNalogSkladistu.Caption = "btnPrintNalogSkladistu"
        Me.btnPrintNalogSkladistu.Id = 4
        Me.btnPrintNalogSkladistu.Name = "btnPrintNalogSkladistu"
        '
        'btnPrintNalogSkladistu2
        '
        Me.btnPrintNalogSkladistu2.Caption = "btnPrintNalogSkladistu2"
        Me.btnPrintNalogSkladistu2.Id = 28
        Me.btnPrintNalogSkladistu2.Name = "btnPrintNalogSkladistu2"
        '
        'btnPrintTrebovanje
        '
        Me.btnPrintTrebovanje.Caption = "btnPrintTrebovanje"
        Me.btnPrintTrebovanje.Id = 17
        Me.btnPrintTrebovanje.Name = "btnPrintTrebovanje"
        '
        'btnPrintJedinicniNalog
        '
        Me.btnPrintJedinicniNalog.Caption = "btnPrintJedinicniNalog"
        Me.btnPrintJedinicniNalog.Id = 5
        Me.btnPrintJedinicniNalog.Name = "btnPrintJedinicniNalog"
        '
        'btnPrintNormativ
        '
        Me.btnPrintNormativ.Caption = "btnPrintNormativ"
        Me.btnPrintNormativ.Id = 16
        Me.btnPrintNormativ.Name = "btnPrintNormativ"
        '
        'btnPrintRNZbirno
        '
        Me.btnPrintRNZbirno.Caption = "Print Zbirno"
        Me.btnPrintRNZbirno.Id = 31
        Me.btnPrintRNZbirno.Name = "btnPrintRNZbirno"
        '
        'btnKalkulacija
        '
        Me.btnKalkulacija.Caption = "btnKalkulacija"
        Me.btnKalkulacija.Id = 19
        Me.btnKalkulacija.Name = "btnKalkulacija"
        '
        'btnKalkulacijeL
        '
        Me.btnKalkulacijeL.Caption = "btnKalkulacijeL"
        Me.btnKalkulacijeL.Id = 20
        Me.btnKalkulacijeL.Name = "btnKalkulacijeL"
        '
        'btnKalkulacijaMPC
        '
        Me.btnKalkulacijaMPC.Caption = "btnKalkulacijaMPC"
        Me.btnKalkulacijaMPC.Id = 21
        Me.btnKalkulacijaMPC.Name = "btnKalkulacijaMPC"
        '
        'btlPrintMultiple
        '
        Me.btlPrintMultiple.Caption = "btlPrintMultiple"
        Me.btlPrintMultiple.Id = 27
        Me.btlPrintMultiple.Name = "btlPrintMultiple"
        '
        'MyBarManager
        '
        Me.MyBarManager.DockControls.Add(Me.barDockControlTop)
        Me.MyBarManager.DockControls.Add(Me.barDockControlBottom)
        Me.MyBarManager.DockControls.Add(Me.barDockControlLeft)
        Me.MyBarManager.DockControls.Add(Me.barDockControlRight)
        Me.MyBarManager.Form = Me
        Me.MyBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSnimiIzgledForme, Me.btnVratiIzgled, Me.btnSnimiStaZatvori, Me.BarStaticItem1, Me.btnPrintKomentariUCD, Me.btnPrintNalogSkladistu, Me.btnPrintJedinicniNalog, Me.subMenuImporti, Me.btnImportGS, Me.btnPrintLabele, Me.btnExportJedinicneDeklaracije, Me.btnExportKolicinskeDeklaracije, Me.btnCijepanjeRN, Me.btnProvjeraStatus, Me.btnRasporedMaterijala, Me.btnDodavanjeNaimenovanja, Me.btnServisiRNizDenvnihFaktura, Me.btnPrintNormativ, Me.btnPrintTrebovanje, Me.btnKalkulacija, Me.btnKalkulacijeL, Me.btnKalkulacijaMPC, Me.btnRazduzivanjeNaimenovanja, Me.btnGenerisanjeSkarta, Me.btnProvjeraPorijekla, Me.btnOdPrijenosnica, Me.btlPrintMultiple, Me.btnPrintNalogSkladistu2, Me.btnDostupnostMaterijala, Me.btnMaterijaliPoDokumentu, Me.btnPrintRNZbirno})
        Me.MyBarManager.MaxItemId = 32
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.MyBarManager
        Me.barDockControlTop.Size = New System.Drawing.Size(997, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 575)
        Me.barDockControlBottom.Manager = Me.MyBarManager
        Me.barDockControlBottom.Size = New System.Drawing.Size(997, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.MyBarManager
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 575)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(997, 0)
        Me.barDockControlRight.Manager = Me.MyBarManager
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 575)
        '
        'btnSnimiIzgledForme
        '
        Me.btnSnimiIzgledForme.Caption = "btnSnimiIzgledForme"
        Me.btnSnimiIzgledForme.Id = 3
        Me.btnSnimiIzgledForme.ImageOptions.Image = CType(resources.GetObject("btnSnimiIzgledForme.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSnimiIzgledForme.Name = "btnSnimiIzgledForme"
        '
        'btnVratiIzgled
        '
        Me.btnVratiIzgled.Caption = "btnVratiIzgled"
        Me.btnVratiIzgled.Id = 5
        Me.btnVratiIzgled.ImageOptions.Image = CType(resources.GetObject("btnVratiIzgled.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVratiIzgled.Name = "btnVratiIzgled"
        '
        'btnSnimiStaZatvori
        '
        Me.btnSnimiStaZatvori.Caption = "btnSnimiStaZatvori"
        Me.btnSnimiStaZatvori.Id = 1
        Me.btnSnimiStaZatvori.Name = "btnSnimiStaZatvori"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "kkk"
        Me.BarStaticItem1.Id = 2
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'subMenuImporti
        '
        Me.subMenuImporti.Caption = "subMenuImporti"
        Me.subMenuImporti.Id = 6
        Me.subMenuImporti.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportGS)})
        Me.subMenuImporti.Name = "subMenuImporti"
        '
        'btnImportGS
        '
        Me.btnImportGS.Caption = "btnImportGS"
        Me.btnImportGS.Id = 7
        Me.btnImportGS.Name = "btnImportGS"
        '
        'btnExportJedinicneDeklaracije
        '
        Me.btnExportJedinicneDeklaracije.Caption = "btnExportJedinicneDeklaracije"
        Me.btnExportJedinicneDeklaracije.Id = 9
        Me.btnExportJedinicneDeklaracije.ImageOptions.Image = CType(resources.GetObject("btnExportJedinicneDeklaracije.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportJedinicneDeklaracije.Name = "btnExportJedinicneDeklaracije"
        '
        'btnExportKolicinskeDeklaracije
        '
        Me.btnExportKolicinskeDeklaracije.Caption = "btnExportKolicinskeDeklaracije"
        Me.btnExportKolicinskeDeklaracije.Id = 10
        Me.btnExportKolicinskeDeklaracije.ImageOptions.Image = CType(resources.GetObject("btnExportKolicinskeDeklaracije.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportKolicinskeDeklaracije.Name = "btnExportKolicinskeDeklaracije"
        '
        'btnCijepanjeRN
        '
        Me.btnCijepanjeRN.Caption = "btnCijepanjeRN"
        Me.btnCijepanjeRN.Id = 11
        Me.btnCijepanjeRN.ImageOptions.Image = CType(resources.GetObject("btnCijepanjeRN.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCijepanjeRN.Name = "btnCijepanjeRN"
        '
        'btnProvjeraStatus
        '
        Me.btnProvjeraStatus.Caption = "btnProvjeraStatus"
        Me.btnProvjeraStatus.Id = 12
        Me.btnProvjeraStatus.ImageOptions.Image = CType(resources.GetObject("btnProvjeraStatus.ImageOptions.Image"), System.Drawing.Image)
        Me.btnProvjeraStatus.Name = "btnProvjeraStatus"
        '
        'btnRasporedMaterijala
        '
        Me.btnRasporedMaterijala.Caption = "btnRasporedMaterijala"
        Me.btnRasporedMaterijala.Id = 13
        Me.btnRasporedMaterijala.ImageOptions.Image = CType(resources.GetObject("btnRasporedMaterijala.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRasporedMaterijala.Name = "btnRasporedMaterijala"
        '
        'btnDodavanjeNaimenovanja
        '
        Me.btnDodavanjeNaimenovanja.Caption = "btnDodavanjeNaimenovanja"
        Me.btnDodavanjeNaimenovanja.Id = 14
        Me.btnDodavanjeNaimenovanja.ImageOptions.Image = CType(resources.GetObject("btnDodavanjeNaimenovanja.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDodavanjeNaimenovanja.Name = "btnDodavanjeNaimenovanja"
        '
        'btnServisiRNizDenvnihFaktura
        '
        Me.btnServisiRNizDenvnihFaktura.Caption = "btnServisiRNizDenvnihFaktura"
        Me.btnServisiRNizDenvnihFaktura.Id = 15
        Me.btnServisiRNizDenvnihFaktura.ImageOptions.Image = CType(resources.GetObject("btnServisiRNizDenvnihFaktura.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisiRNizDenvnihFaktura.Name = "btnServisiRNizDenvnihFaktura"
        '
        'btnRazduzivanjeNaimenovanja
        '
        Me.btnRazduzivanjeNaimenovanja.Caption = "btnRazduzivanjeNaimenovanja"
        Me.btnRazduzivanjeNaimenovanja.Id = 23
        Me.btnRazduzivanjeNaimenovanja.ImageOptions.Image = CType(resources.GetObject("btnRazduzivanjeNaimenovanja.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRazduzivanjeNaimenovanja.Name = "btnRazduzivanjeNaimenovanja"
        '
        'btnGenerisanjeSkarta
        '
        Me.btnGenerisanjeSkarta.Caption = "btnGenerisanjeSkarta"
        Me.btnGenerisanjeSkarta.Id = 24
        Me.btnGenerisanjeSkarta.ImageOptions.Image = CType(resources.GetObject("btnGenerisanjeSkarta.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGenerisanjeSkarta.Name = "btnGenerisanjeSkarta"
        '
        'btnProvjeraPorijekla
        '
        Me.btnProvjeraPorijekla.Caption = "btnProvjeraPorijekla"
        Me.btnProvjeraPorijekla.Id = 25
        Me.btnProvjeraPorijekla.ImageOptions.Image = CType(resources.GetObject("btnProvjeraPorijekla.ImageOptions.Image"), System.Drawing.Image)
        Me.btnProvjeraPorijekla.Name = "btnProvjeraPorijekla"
        '
        'btnOdPrijenosnica
        '
        Me.btnOdPrijenosnica.Caption = "btnOdPrijenosnica"
        Me.btnOdPrijenosnica.Id = 26
        Me.btnOdPrijenosnica.ImageOptions.Image = CType(resources.GetObject("btnOdPrijenosnica.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOdPrijenosnica.Name = "btnOdPrijenosnica"
        '
        'btnDostupnostMaterijala
        '
        Me.btnDostupnostMaterijala.Caption = "btnDostupnostMaterijala"
        Me.btnDostupnostMaterijala.Id = 29
        Me.btnDostupnostMaterijala.ImageOptions.Image = CType(resources.GetObject("btnDostupnostMaterijala.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDostupnostMaterijala.Name = "btnDostupnostMaterijala"
        '
        'btnMaterijaliPoDokumentu
        '
        Me.btnMaterijaliPoDokumentu.Caption = "btnMaterijaliPoDokumentu"
        Me.btnMaterijaliPoDokumentu.Id = 30
        Me.btnMaterijaliPoDokumentu.ImageOptions.Image = CType(resources.GetObject("btnMaterijaliPoDokumentu.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMaterijaliPoDokumentu.Name = "btnMaterijaliPoDokumentu"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(430, 539)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 56
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgledForme, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVratiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisiRNizDenvnihFaktura, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportJedinicneDeklaracije), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportKolicinskeDeklaracije), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCijepanjeRN), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRasporedMaterijala), New DevExpress.XtraBars.LinkPersistInfo(Me.btnProvjeraStatus), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDodavanjeNaimenovanja), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRazduzivanjeNaimenovanja), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGenerisanjeSkarta), New DevExpress.XtraBars.LinkPersistInfo(Me.btnProvjeraPorijekla), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDostupnostMaterijala), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMaterijaliPoDokumentu), New DevExpress.XtraBars.LinkPersistInfo(Me.btnOdPrijenosnica), New DevExpress.XtraBars.LinkPersistInfo(Me.subMenuImporti, True)})
        Me.PopupServisi.Manager = Me.MyBarManager
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(212, 539)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 55
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(779, 539)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 54
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(888, 539)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 53
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'TrackBar
        '
        Me.TrackBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrackBar.EditValue = Nothing
        Me.TrackBar.EnterMoveNextControl = True
        Me.TrackBar.Location = New System.Drawing.Point(2, 21)
        Me.TrackBar.Name = "TrackBar"
        Me.TrackBar.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TrackBar.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TrackBarLabel5.Label = "0"
        TrackBarLabel1.Label = "10"
        TrackBarLabel1.Value = 10
        TrackBarLabel2.Label = "20"
        TrackBarLabel2.Value = 20
        TrackBarLabel3.Label = "30"
        TrackBarLabel3.Value = 30
        TrackBarLabel4.Label = "40"
        TrackBarLabel4.Value = 40
        TrackBarLabel6.Label = "50"
        TrackBarLabel6.Value = 50
        TrackBarLabel7.Label = "60"
        TrackBarLabel7.Value = 60
        TrackBarLabel8.Label = "70"
        TrackBarLabel8.Value = 70
        TrackBarLabel9.Label = "80"
        TrackBarLabel9.Value = 80
        TrackBarLabel10.Label = "90"
        TrackBarLabel10.Value = 90
        TrackBarLabel11.Label = "100"
        TrackBarLabel11.Value = 100
        Me.TrackBar.Properties.Labels.AddRange(New DevExpress.XtraEditors.Repository.TrackBarLabel() {TrackBarLabel5, TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11})
        Me.TrackBar.Properties.LargeChange = 50
        Me.TrackBar.Properties.Maximum = 100
        Me.TrackBar.Properties.ShowLabels = True
        Me.TrackBar.Properties.ShowValueToolTip = True
        Me.TrackBar.Properties.SmallChange = 10
        Me.TrackBar.Properties.Tag = CType(0, Short)
        Me.TrackBar.Properties.TickFrequency = 10
        Me.TrackBar.Size = New System.Drawing.Size(367, 72)
        Me.TrackBar.TabIndex = 0
        '
        'cePoNormativu
        '
        Me.cePoNormativu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cePoNormativu.EnterMoveNextControl = True
        Me.cePoNormativu.Location = New System.Drawing.Point(60, 486)
        Me.cePoNormativu.Name = "cePoNormativu"
        Me.cePoNormativu.Properties.Caption = "cePoNormativu"
        Me.cePoNormativu.Size = New System.Drawing.Size(505, 20)
        Me.cePoNormativu.TabIndex = 24
        '
        'btnNoviArtikal
        '
        Me.btnNoviArtikal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNoviArtikal.Location = New System.Drawing.Point(62, 459)
        Me.btnNoviArtikal.Name = "btnNoviArtikal"
        Me.btnNoviArtikal.Size = New System.Drawing.Size(25, 21)
        Me.btnNoviArtikal.TabIndex = 23
        Me.btnNoviArtikal.TabStop = False
        Me.btnNoviArtikal.Text = "..."
        '
        'GCArtikli
        '
        Me.GCArtikli.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCArtikli.Location = New System.Drawing.Point(60, 315)
        Me.GCArtikli.MainView = Me.GVArtikli
        Me.GCArtikli.Name = "GCArtikli"
        Me.GCArtikli.Size = New System.Drawing.Size(787, 138)
        Me.GCArtikli.TabIndex = 22
        Me.GCArtikli.TabStop = False
        Me.GCArtikli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVArtikli})
        '
        'GVArtikli
        '
        Me.GVArtikli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID2, Me.colRMS_SIFRA2, Me.colART_NAZIV2, Me.colRMS_ULAZ2, Me.colRMS_NC2, Me.colRMS_MARZA2, Me.colRMS_VPC2, Me.colRMS_MPC2, Me.colRMS_TARIFA2, Me.colRMS_POREZPOS2, Me.colRMS_POREZ2})
        Me.GVArtikli.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVArtikli.GridControl = Me.GCArtikli
        Me.GVArtikli.Name = "GVArtikli"
        Me.GVArtikli.NewItemRowText = "ovdej klik"
        Me.GVArtikli.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVArtikli.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVArtikli.OptionsCustomization.AllowFilter = False
        Me.GVArtikli.OptionsCustomization.AllowGroup = False
        Me.GVArtikli.OptionsNavigation.UseTabKey = False
        Me.GVArtikli.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GVArtikli.OptionsView.ShowGroupPanel = False
        Me.GVArtikli.OptionsView.ShowViewCaption = True
        Me.GVArtikli.ViewCaption = "mehaga"
        '
        'colRMS_ID2
        '
        Me.colRMS_ID2.FieldName = "RMS_ID"
        Me.colRMS_ID2.Name = "colRMS_ID2"
        Me.colRMS_ID2.OptionsColumn.AllowEdit = False
        Me.colRMS_ID2.OptionsColumn.AllowFocus = False
        Me.colRMS_ID2.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_SIFRA2
        '
        Me.colRMS_SIFRA2.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA2.Name = "colRMS_SIFRA2"
        Me.colRMS_SIFRA2.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA2.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA2.Visible = True
        Me.colRMS_SIFRA2.VisibleIndex = 0
        Me.colRMS_SIFRA2.Width = 87
        '
        'colART_NAZIV2
        '
        Me.colART_NAZIV2.FieldName = "ART_NAZIV"
        Me.colART_NAZIV2.Name = "colART_NAZIV2"
        Me.colART_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV2.Visible = True
        Me.colART_NAZIV2.VisibleIndex = 1
        Me.colART_NAZIV2.Width = 120
        '
        'colRMS_ULAZ2
        '
        Me.colRMS_ULAZ2.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZ2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZ2.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZ2.FieldName = "RMS_ULAZ"
        Me.colRMS_ULAZ2.Name = "colRMS_ULAZ2"
        Me.colRMS_ULAZ2.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZ2.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZ2.Visible = True
        Me.colRMS_ULAZ2.VisibleIndex = 2
        Me.colRMS_ULAZ2.Width = 81
        '
        'colRMS_NC2
        '
        Me.colRMS_NC2.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_NC2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_NC2.DisplayFormat.FormatString = "n2"
        Me.colRMS_NC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_NC2.FieldName = "RMS_NC"
        Me.colRMS_NC2.Name = "colRMS_NC2"
        Me.colRMS_NC2.OptionsColumn.AllowEdit = False
        Me.colRMS_NC2.OptionsColumn.AllowFocus = False
        Me.colRMS_NC2.Visible = True
        Me.colRMS_NC2.VisibleIndex = 3
        Me.colRMS_NC2.Width = 88
        '
        'colRMS_MARZA2
        '
        Me.colRMS_MARZA2.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MARZA2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MARZA2.DisplayFormat.FormatString = "n2"
        Me.colRMS_MARZA2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MARZA2.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA2.Name = "colRMS_MARZA2"
        Me.colRMS_MARZA2.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA2.OptionsColumn.AllowFocus = False
        Me.colRMS_MARZA2.Visible = True
        Me.colRMS_MARZA2.VisibleIndex = 4
        Me.colRMS_MARZA2.Width = 81
        '
        'colRMS_VPC2
        '
        Me.colRMS_VPC2.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_VPC2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_VPC2.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC2.FieldName = "RMS_VPC"
        Me.colRMS_VPC2.Name = "colRMS_VPC2"
        Me.colRMS_VPC2.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC2.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC2.Visible = True
        Me.colRMS_VPC2.VisibleIndex = 5
        Me.colRMS_VPC2.Width = 81
        '
        'colRMS_MPC2
        '
        Me.colRMS_MPC2.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MPC2.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC2.FieldName = "RMS_MPC"
        Me.colRMS_MPC2.Name = "colRMS_MPC2"
        Me.colRMS_MPC2.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC2.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC2.Visible = True
        Me.colRMS_MPC2.VisibleIndex = 6
        Me.colRMS_MPC2.Width = 81
        '
        'colRMS_TARIFA2
        '
        Me.colRMS_TARIFA2.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA2.Name = "colRMS_TARIFA2"
        Me.colRMS_TARIFA2.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA2.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA2.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POREZPOS2
        '
        Me.colRMS_POREZPOS2.FieldName = "RMS_POREZPOS"
        Me.colRMS_POREZPOS2.Name = "colRMS_POREZPOS2"
        Me.colRMS_POREZPOS2.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZPOS2.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZPOS2.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POREZ2
        '
        Me.colRMS_POREZ2.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ2.Name = "colRMS_POREZ2"
        Me.colRMS_POREZ2.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ2.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZ2.OptionsColumn.ShowInExpressionEditor = False
        '
        'LookUpSkladistaNa
        '
        Me.LookUpSkladistaNa.EnterMoveNextControl = True
        Me.LookUpSkladistaNa.Location = New System.Drawing.Point(191, 90)
        Me.LookUpSkladistaNa.Name = "LookUpSkladistaNa"
        Me.LookUpSkladistaNa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpSkladistaNa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpSkladistaNa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpSkladistaNa.Properties.DropDownRows = 10
        Me.LookUpSkladistaNa.Properties.NullText = ""
        Me.LookUpSkladistaNa.Properties.ShowFooter = False
        Me.LookUpSkladistaNa.Properties.ShowHeader = False
        Me.LookUpSkladistaNa.Size = New System.Drawing.Size(256, 20)
        Me.LookUpSkladistaNa.TabIndex = 5
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Location = New System.Drawing.Point(62, 93)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Size = New System.Drawing.Size(52, 13)
        Me.lblSkladiste.TabIndex = 4
        Me.lblSkladiste.Text = "lblSkladiste"
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(337, 145)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 10
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(191, 142)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(139, 20)
        Me.txtObrJed.TabIndex = 9
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(62, 145)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 8
        Me.lblObrJed.Text = "lblObrJed"
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Appearance.Options.UseForeColor = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(62, 249)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 18
        Me.lblNapomena.Text = "lblNapomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(191, 246)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(658, 63)
        Me.txtNapomena.TabIndex = 21
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(62, 67)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(191, 64)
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
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(191, 38)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(139, 20)
        Me.txtBroj.TabIndex = 1
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(62, 41)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(855, 529)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(90, 30)
        Me.btnOtkaziZag.TabIndex = 26
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(759, 529)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimiZag.TabIndex = 25
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Horizontal = False
        Me.pnlSta.Location = New System.Drawing.Point(930, 12)
        Me.pnlSta.Name = "pnlSta"
        '
        'pnlSta.Panel1
        '
        Me.pnlSta.Panel1.MinSize = 100
        Me.pnlSta.Panel1.Text = "Panel1"
        '
        'pnlSta.Panel2
        '
        Me.pnlSta.Panel2.Controls.Add(Me.lblRok)
        Me.pnlSta.Panel2.Controls.Add(Me.deRok)
        Me.pnlSta.Panel2.Controls.Add(Me.ceKomOtpadPosto)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKomOtpadKOM)
        Me.pnlSta.Panel2.Controls.Add(Me.ceKomOtpadKOM)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPostotakUdjela)
        Me.pnlSta.Panel2.Controls.Add(Me.cePostotakUdjela)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNV)
        Me.pnlSta.Panel2.Controls.Add(Me.ceNV)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKoeficijentKolicine)
        Me.pnlSta.Panel2.Controls.Add(Me.ceKoeficijentKolicine)
        Me.pnlSta.Panel2.Controls.Add(Me.LookUpZaSifru)
        Me.pnlSta.Panel2.Controls.Add(Me.lblZaSifru)
        Me.pnlSta.Panel2.Controls.Add(Me.lblMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.ceMarza)
        Me.pnlSta.Panel2.Controls.Add(Me.lblVPC)
        Me.pnlSta.Panel2.Controls.Add(Me.ceVPC)
        Me.pnlSta.Panel2.Controls.Add(Me.gcStanja)
        Me.pnlSta.Panel2.Controls.Add(Me.ceKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.lblKolicina)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorezPos)
        Me.pnlSta.Panel2.Controls.Add(Me.txtTarifa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblTarifa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblCijenaSa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblNC)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lbnSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Panel2.Controls.Add(Me.ceNC)
        Me.pnlSta.Panel2.Controls.Add(Me.ceMPC)
        Me.pnlSta.Panel2.MinSize = 200
        Me.pnlSta.Panel2.Text = "Panel2"
        Me.pnlSta.Size = New System.Drawing.Size(971, 547)
        Me.pnlSta.SplitterPosition = 342
        Me.pnlSta.TabIndex = 60
        Me.pnlSta.Text = "SplitContainerControl1"
        Me.pnlSta.Visible = False
        '
        'lblRok
        '
        Me.lblRok.Location = New System.Drawing.Point(466, 122)
        Me.lblRok.Name = "lblRok"
        Me.lblRok.Size = New System.Drawing.Size(28, 13)
        Me.lblRok.TabIndex = 85
        Me.lblRok.Text = "lblRok"
        '
        'deRok
        '
        Me.deRok.EditValue = Nothing
        Me.deRok.EnterMoveNextControl = True
        Me.deRok.Location = New System.Drawing.Point(545, 118)
        Me.deRok.Name = "deRok"
        Me.deRok.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deRok.Properties.Appearance.Options.UseFont = True
        Me.deRok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deRok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deRok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deRok.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deRok.Properties.Mask.EditMask = ""
        Me.deRok.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deRok.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deRok.Properties.NullDate = New Date(1939, 7, 7, 9, 29, 39, 0)
        Me.deRok.Size = New System.Drawing.Size(119, 20)
        Me.deRok.TabIndex = 11
        '
        'ceKomOtpadPosto
        '
        Me.ceKomOtpadPosto.EnterMoveNextControl = True
        Me.ceKomOtpadPosto.Location = New System.Drawing.Point(329, 145)
        Me.ceKomOtpadPosto.Name = "ceKomOtpadPosto"
        Me.ceKomOtpadPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKomOtpadPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKomOtpadPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKomOtpadPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKomOtpadPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKomOtpadPosto.Properties.EditFormat.FormatString = "n2"
        Me.ceKomOtpadPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKomOtpadPosto.Properties.Mask.EditMask = "n2"
        Me.ceKomOtpadPosto.Properties.Precision = 2
        Me.ceKomOtpadPosto.Size = New System.Drawing.Size(50, 20)
        Me.ceKomOtpadPosto.TabIndex = 9
        '
        'lblKomOtpadKOM
        '
        Me.lblKomOtpadKOM.Location = New System.Drawing.Point(245, 148)
        Me.lblKomOtpadKOM.Name = "lblKomOtpadKOM"
        Me.lblKomOtpadKOM.Size = New System.Drawing.Size(74, 13)
        Me.lblKomOtpadKOM.TabIndex = 83
        Me.lblKomOtpadKOM.Text = "lblKomOtpadKM"
        '
        'ceKomOtpadKOM
        '
        Me.ceKomOtpadKOM.EnterMoveNextControl = True
        Me.ceKomOtpadKOM.Location = New System.Drawing.Point(385, 145)
        Me.ceKomOtpadKOM.Name = "ceKomOtpadKOM"
        Me.ceKomOtpadKOM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKomOtpadKOM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKomOtpadKOM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKomOtpadKOM.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKomOtpadKOM.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKomOtpadKOM.Properties.EditFormat.FormatString = "n2"
        Me.ceKomOtpadKOM.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKomOtpadKOM.Properties.Mask.EditMask = "n2"
        Me.ceKomOtpadKOM.Properties.Precision = 2
        Me.ceKomOtpadKOM.Size = New System.Drawing.Size(63, 20)
        Me.ceKomOtpadKOM.TabIndex = 10
        '
        'lblPostotakUdjela
        '
        Me.lblPostotakUdjela.Location = New System.Drawing.Point(18, 148)
        Me.lblPostotakUdjela.Name = "lblPostotakUdjela"
        Me.lblPostotakUdjela.Size = New System.Drawing.Size(82, 13)
        Me.lblPostotakUdjela.TabIndex = 81
        Me.lblPostotakUdjela.Text = "lblPostotakUdjela"
        '
        'cePostotakUdjela
        '
        Me.cePostotakUdjela.EnterMoveNextControl = True
        Me.cePostotakUdjela.Location = New System.Drawing.Point(119, 145)
        Me.cePostotakUdjela.Name = "cePostotakUdjela"
        Me.cePostotakUdjela.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePostotakUdjela.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePostotakUdjela.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePostotakUdjela.Properties.DisplayFormat.FormatString = "n2"
        Me.cePostotakUdjela.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePostotakUdjela.Properties.EditFormat.FormatString = "n2"
        Me.cePostotakUdjela.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePostotakUdjela.Properties.Mask.EditMask = "n2"
        Me.cePostotakUdjela.Properties.Precision = 2
        Me.cePostotakUdjela.Size = New System.Drawing.Size(108, 20)
        Me.cePostotakUdjela.TabIndex = 8
        '
        'lblNV
        '
        Me.lblNV.Location = New System.Drawing.Point(245, 122)
        Me.lblNV.Name = "lblNV"
        Me.lblNV.Size = New System.Drawing.Size(23, 13)
        Me.lblNV.TabIndex = 80
        Me.lblNV.Text = "lblNV"
        '
        'ceNV
        '
        Me.ceNV.Enabled = False
        Me.ceNV.EnterMoveNextControl = True
        Me.ceNV.Location = New System.Drawing.Point(329, 119)
        Me.ceNV.Name = "ceNV"
        Me.ceNV.Properties.Appearance.Options.UseTextOptions = True
        Me.ceNV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceNV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNV.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNV.Properties.EditFormat.FormatString = "n2"
        Me.ceNV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNV.Properties.Mask.EditMask = "n2"
        Me.ceNV.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceNV.Properties.MaxLength = 13
        Me.ceNV.Size = New System.Drawing.Size(119, 20)
        Me.ceNV.TabIndex = 79
        '
        'lblKoeficijentKolicine
        '
        Me.lblKoeficijentKolicine.Location = New System.Drawing.Point(18, 122)
        Me.lblKoeficijentKolicine.Name = "lblKoeficijentKolicine"
        Me.lblKoeficijentKolicine.Size = New System.Drawing.Size(95, 13)
        Me.lblKoeficijentKolicine.TabIndex = 6
        Me.lblKoeficijentKolicine.Text = "lblKoeficijentKolicine"
        Me.lblKoeficijentKolicine.Visible = False
        '
        'ceKoeficijentKolicine
        '
        Me.ceKoeficijentKolicine.EnterMoveNextControl = True
        Me.ceKoeficijentKolicine.Location = New System.Drawing.Point(119, 119)
        Me.ceKoeficijentKolicine.Name = "ceKoeficijentKolicine"
        Me.ceKoeficijentKolicine.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKoeficijentKolicine.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKoeficijentKolicine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKoeficijentKolicine.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKoeficijentKolicine.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKoeficijentKolicine.Properties.EditFormat.FormatString = "n2"
        Me.ceKoeficijentKolicine.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKoeficijentKolicine.Properties.Mask.EditMask = "n2"
        Me.ceKoeficijentKolicine.Properties.Precision = 2
        Me.ceKoeficijentKolicine.Size = New System.Drawing.Size(108, 20)
        Me.ceKoeficijentKolicine.TabIndex = 7
        Me.ceKoeficijentKolicine.Visible = False
        '
        'LookUpZaSifru
        '
        Me.LookUpZaSifru.EnterMoveNextControl = True
        Me.LookUpZaSifru.Location = New System.Drawing.Point(119, 41)
        Me.LookUpZaSifru.Name = "LookUpZaSifru"
        Me.LookUpZaSifru.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpZaSifru.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpZaSifru.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpZaSifru.Properties.DropDownRows = 10
        Me.LookUpZaSifru.Properties.NullText = ""
        Me.LookUpZaSifru.Properties.ShowFooter = False
        Me.LookUpZaSifru.Properties.ShowHeader = False
        Me.LookUpZaSifru.Size = New System.Drawing.Size(329, 20)
        Me.LookUpZaSifru.TabIndex = 1
        '
        'lblZaSifru
        '
        Me.lblZaSifru.Location = New System.Drawing.Point(18, 44)
        Me.lblZaSifru.Name = "lblZaSifru"
        Me.lblZaSifru.Size = New System.Drawing.Size(44, 13)
        Me.lblZaSifru.TabIndex = 0
        Me.lblZaSifru.Text = "lblZaSifru"
        '
        'lblMarza
        '
        Me.lblMarza.Location = New System.Drawing.Point(245, 96)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Size = New System.Drawing.Size(39, 13)
        Me.lblMarza.TabIndex = 78
        Me.lblMarza.Text = "lblMarza"
        '
        'ceMarza
        '
        Me.ceMarza.Enabled = False
        Me.ceMarza.EnterMoveNextControl = True
        Me.ceMarza.Location = New System.Drawing.Point(329, 93)
        Me.ceMarza.Name = "ceMarza"
        Me.ceMarza.Properties.Appearance.Options.UseTextOptions = True
        Me.ceMarza.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceMarza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMarza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMarza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMarza.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMarza.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarza.Properties.EditFormat.FormatString = "n2"
        Me.ceMarza.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarza.Properties.Mask.EditMask = "n2"
        Me.ceMarza.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceMarza.Properties.MaxLength = 13
        Me.ceMarza.Size = New System.Drawing.Size(119, 20)
        Me.ceMarza.TabIndex = 77
        '
        'lblVPC
        '
        Me.lblVPC.Location = New System.Drawing.Point(466, 70)
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Size = New System.Drawing.Size(29, 13)
        Me.lblVPC.TabIndex = 76
        Me.lblVPC.Text = "lblVPC"
        '
        'ceVPC
        '
        Me.ceVPC.Enabled = False
        Me.ceVPC.EnterMoveNextControl = True
        Me.ceVPC.Location = New System.Drawing.Point(545, 67)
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
        Me.ceVPC.Size = New System.Drawing.Size(119, 20)
        Me.ceVPC.TabIndex = 75
        '
        'gcStanja
        '
        Me.gcStanja.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcStanja.Controls.Add(Me.ProgressStanja)
        Me.gcStanja.Controls.Add(Me.lbnTekuceStanje)
        Me.gcStanja.Controls.Add(Me.lbnKnjigStanje)
        Me.gcStanja.Controls.Add(Me.lblTekuceStanje)
        Me.gcStanja.Controls.Add(Me.lblKnjigStanje)
        Me.gcStanja.Location = New System.Drawing.Point(760, 41)
        Me.gcStanja.Name = "gcStanja"
        Me.gcStanja.Size = New System.Drawing.Size(202, 72)
        Me.gcStanja.TabIndex = 74
        Me.gcStanja.Text = "gcStanja"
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
        Me.ProgressStanja.Location = New System.Drawing.Point(86, 28)
        Me.ProgressStanja.Name = "ProgressStanja"
        Me.ProgressStanja.Size = New System.Drawing.Size(112, 35)
        Me.ProgressStanja.TabIndex = 79
        Me.ProgressStanja.Text = "ProgressPanel1"
        Me.ProgressStanja.Visible = False
        '
        'lbnTekuceStanje
        '
        Me.lbnTekuceStanje.Appearance.Options.UseTextOptions = True
        Me.lbnTekuceStanje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnTekuceStanje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnTekuceStanje.Location = New System.Drawing.Point(101, 50)
        Me.lbnTekuceStanje.Name = "lbnTekuceStanje"
        Me.lbnTekuceStanje.Size = New System.Drawing.Size(96, 13)
        Me.lbnTekuceStanje.TabIndex = 31
        Me.lbnTekuceStanje.Text = "lbnTekuceStanje"
        '
        'lbnKnjigStanje
        '
        Me.lbnKnjigStanje.Appearance.Options.UseTextOptions = True
        Me.lbnKnjigStanje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnKnjigStanje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnKnjigStanje.Location = New System.Drawing.Point(101, 28)
        Me.lbnKnjigStanje.Name = "lbnKnjigStanje"
        Me.lbnKnjigStanje.Size = New System.Drawing.Size(96, 13)
        Me.lbnKnjigStanje.TabIndex = 30
        Me.lbnKnjigStanje.Text = "lbnKnjigStanje"
        '
        'lblTekuceStanje
        '
        Me.lblTekuceStanje.Location = New System.Drawing.Point(5, 50)
        Me.lblTekuceStanje.Name = "lblTekuceStanje"
        Me.lblTekuceStanje.Size = New System.Drawing.Size(75, 13)
        Me.lblTekuceStanje.TabIndex = 29
        Me.lblTekuceStanje.Text = "lblTekuceStanje"
        '
        'lblKnjigStanje
        '
        Me.lblKnjigStanje.Location = New System.Drawing.Point(5, 28)
        Me.lblKnjigStanje.Name = "lblKnjigStanje"
        Me.lblKnjigStanje.Size = New System.Drawing.Size(64, 13)
        Me.lblKnjigStanje.TabIndex = 28
        Me.lblKnjigStanje.Text = "lblKnjigStanje"
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(119, 93)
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
        Me.ceKolicina.Size = New System.Drawing.Size(108, 20)
        Me.ceKolicina.TabIndex = 5
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.DropDownControl = Me.PopupStavke
        Me.btnSnimiSta.Location = New System.Drawing.Point(763, 158)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiSta.TabIndex = 12
        Me.btnSnimiSta.Text = "snimista"
        '
        'PopupStavke
        '
        Me.PopupStavke.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiStaZatvori)})
        Me.PopupStavke.Manager = Me.MyBarManager
        Me.PopupStavke.Name = "PopupStavke"
        '
        'txtPorez
        '
        Me.txtPorez.Enabled = False
        Me.txtPorez.EnterMoveNextControl = True
        Me.txtPorez.Location = New System.Drawing.Point(819, 119)
        Me.txtPorez.Name = "txtPorez"
        Me.txtPorez.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorez.Properties.MaxLength = 13
        Me.txtPorez.Size = New System.Drawing.Size(119, 20)
        Me.txtPorez.TabIndex = 73
        Me.txtPorez.Visible = False
        '
        'lblKolicina
        '
        Me.lblKolicina.Location = New System.Drawing.Point(18, 96)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(45, 13)
        Me.lblKolicina.TabIndex = 4
        Me.lblKolicina.Text = "lblKolicina"
        '
        'txtPorezPos
        '
        Me.txtPorezPos.Enabled = False
        Me.txtPorezPos.EnterMoveNextControl = True
        Me.txtPorezPos.Location = New System.Drawing.Point(731, 119)
        Me.txtPorezPos.Name = "txtPorezPos"
        Me.txtPorezPos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorezPos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorezPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorezPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorezPos.Properties.MaxLength = 13
        Me.txtPorezPos.Size = New System.Drawing.Size(70, 20)
        Me.txtPorezPos.TabIndex = 54
        Me.txtPorezPos.Visible = False
        '
        'txtTarifa
        '
        Me.txtTarifa.Enabled = False
        Me.txtTarifa.EnterMoveNextControl = True
        Me.txtTarifa.Location = New System.Drawing.Point(682, 119)
        Me.txtTarifa.Name = "txtTarifa"
        Me.txtTarifa.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTarifa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTarifa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTarifa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTarifa.Properties.MaxLength = 13
        Me.txtTarifa.Size = New System.Drawing.Size(43, 20)
        Me.txtTarifa.TabIndex = 53
        Me.txtTarifa.Visible = False
        '
        'lblTarifa
        '
        Me.lblTarifa.Location = New System.Drawing.Point(617, 122)
        Me.lblTarifa.Name = "lblTarifa"
        Me.lblTarifa.Size = New System.Drawing.Size(38, 13)
        Me.lblTarifa.TabIndex = 50
        Me.lblTarifa.Text = "lblTarifa"
        Me.lblTarifa.Visible = False
        '
        'lblCijenaSa
        '
        Me.lblCijenaSa.Location = New System.Drawing.Point(466, 96)
        Me.lblCijenaSa.Name = "lblCijenaSa"
        Me.lblCijenaSa.Size = New System.Drawing.Size(52, 13)
        Me.lblCijenaSa.TabIndex = 27
        Me.lblCijenaSa.Text = "lblCijenaSa"
        '
        'lblNC
        '
        Me.lblNC.Location = New System.Drawing.Point(245, 70)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Size = New System.Drawing.Size(24, 13)
        Me.lblNC.TabIndex = 23
        Me.lblNC.Text = "lblNC"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(119, 67)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.MaxLength = 31
        Me.txtSifra.Size = New System.Drawing.Size(108, 20)
        Me.txtSifra.TabIndex = 3
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(18, 70)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 2
        Me.lblSifra.Text = "lblSifra"
        '
        'lbnSifra
        '
        Me.lbnSifra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnSifra.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnSifra.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnSifra.Appearance.Options.UseBackColor = True
        Me.lbnSifra.Appearance.Options.UseFont = True
        Me.lbnSifra.Appearance.Options.UseForeColor = True
        Me.lbnSifra.Appearance.Options.UseTextOptions = True
        Me.lbnSifra.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbnSifra.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnSifra.Location = New System.Drawing.Point(3, 10)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(967, 21)
        Me.lbnSifra.TabIndex = 16
        Me.lbnSifra.Text = "lbnSifra"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(872, 158)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(90, 32)
        Me.btnOtkaziSta.TabIndex = 13
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'ceNC
        '
        Me.ceNC.Enabled = False
        Me.ceNC.EnterMoveNextControl = True
        Me.ceNC.Location = New System.Drawing.Point(329, 67)
        Me.ceNC.Name = "ceNC"
        Me.ceNC.Properties.Appearance.Options.UseTextOptions = True
        Me.ceNC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceNC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNC.Properties.EditFormat.FormatString = "n2"
        Me.ceNC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNC.Properties.Mask.EditMask = "n2"
        Me.ceNC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceNC.Properties.MaxLength = 13
        Me.ceNC.Size = New System.Drawing.Size(119, 20)
        Me.ceNC.TabIndex = 1
        '
        'ceMPC
        '
        Me.ceMPC.Enabled = False
        Me.ceMPC.EnterMoveNextControl = True
        Me.ceMPC.Location = New System.Drawing.Point(545, 93)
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
        Me.ceMPC.Size = New System.Drawing.Size(119, 20)
        Me.ceMPC.TabIndex = 3
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software Ltd"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Artikli i usluge"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Artikli i usluge"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Artikli i usluge"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1, Me.PrintableComponentLink2})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCSta
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 100, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'PrintableComponentLink2
        '
        Me.PrintableComponentLink2.Component = Me.GCZag
        Me.PrintableComponentLink2.Landscape = True
        Me.PrintableComponentLink2.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink2.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink2.PrintingSystemBase = Me.PrintGControl
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.ceVrijednostUsluge)
        Me.pnlZag.Controls.Add(Me.lblVrijednostUsluge)
        Me.pnlZag.Controls.Add(Me.lblSkladKomOtpada)
        Me.pnlZag.Controls.Add(Me.LookUpKomSkladiste)
        Me.pnlZag.Controls.Add(Me.lblOznaka)
        Me.pnlZag.Controls.Add(Me.txtOznaka)
        Me.pnlZag.Controls.Add(Me.lblDatumZavrsetka)
        Me.pnlZag.Controls.Add(Me.deDatumZavrsetka)
        Me.pnlZag.Controls.Add(Me.lblUgovor)
        Me.pnlZag.Controls.Add(Me.LookUpUgovori)
        Me.pnlZag.Controls.Add(Me.txtPrateciDok)
        Me.pnlZag.Controls.Add(Me.lblPrateciDOk)
        Me.pnlZag.Controls.Add(Me.txtTKM)
        Me.pnlZag.Controls.Add(Me.lblTKM)
        Me.pnlZag.Controls.Add(Me.lbnZaKupca)
        Me.pnlZag.Controls.Add(Me.txtZaKupca)
        Me.pnlZag.Controls.Add(Me.lblZaKupca)
        Me.pnlZag.Controls.Add(Me.PictureEdit1)
        Me.pnlZag.Controls.Add(Me.gcProgres)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Controls.Add(Me.lbnObrJed)
        Me.pnlZag.Controls.Add(Me.GCArtikli)
        Me.pnlZag.Controls.Add(Me.cePoNormativu)
        Me.pnlZag.Controls.Add(Me.lblBroj)
        Me.pnlZag.Controls.Add(Me.btnNoviArtikal)
        Me.pnlZag.Controls.Add(Me.txtBroj)
        Me.pnlZag.Controls.Add(Me.deDatum)
        Me.pnlZag.Controls.Add(Me.LookUpSkladistaNa)
        Me.pnlZag.Controls.Add(Me.lblDatum)
        Me.pnlZag.Controls.Add(Me.lblSkladiste)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.txtObrJed)
        Me.pnlZag.Controls.Add(Me.lblObrJed)
        Me.pnlZag.Location = New System.Drawing.Point(910, 5)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(953, 566)
        Me.pnlZag.TabIndex = 65
        Me.pnlZag.Visible = False
        '
        'ceVrijednostUsluge
        '
        Me.ceVrijednostUsluge.Enabled = False
        Me.ceVrijednostUsluge.EnterMoveNextControl = True
        Me.ceVrijednostUsluge.Location = New System.Drawing.Point(577, 220)
        Me.ceVrijednostUsluge.Name = "ceVrijednostUsluge"
        Me.ceVrijednostUsluge.Properties.Appearance.Options.UseTextOptions = True
        Me.ceVrijednostUsluge.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceVrijednostUsluge.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVrijednostUsluge.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVrijednostUsluge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVrijednostUsluge.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVrijednostUsluge.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVrijednostUsluge.Properties.EditFormat.FormatString = "n2"
        Me.ceVrijednostUsluge.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVrijednostUsluge.Properties.Mask.EditMask = "n2"
        Me.ceVrijednostUsluge.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceVrijednostUsluge.Properties.MaxLength = 13
        Me.ceVrijednostUsluge.Size = New System.Drawing.Size(119, 20)
        Me.ceVrijednostUsluge.TabIndex = 20
        Me.ceVrijednostUsluge.Visible = False
        '
        'lblVrijednostUsluge
        '
        Me.lblVrijednostUsluge.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVrijednostUsluge.Appearance.Options.UseFont = True
        Me.lblVrijednostUsluge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVrijednostUsluge.Location = New System.Drawing.Point(481, 223)
        Me.lblVrijednostUsluge.Name = "lblVrijednostUsluge"
        Me.lblVrijednostUsluge.Size = New System.Drawing.Size(90, 13)
        Me.lblVrijednostUsluge.TabIndex = 19
        Me.lblVrijednostUsluge.Text = "lblVrijednostUsluge"
        Me.lblVrijednostUsluge.Visible = False
        '
        'lblSkladKomOtpada
        '
        Me.lblSkladKomOtpada.Appearance.Options.UseTextOptions = True
        Me.lblSkladKomOtpada.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSkladKomOtpada.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSkladKomOtpada.Location = New System.Drawing.Point(361, 119)
        Me.lblSkladKomOtpada.Name = "lblSkladKomOtpada"
        Me.lblSkladKomOtpada.Size = New System.Drawing.Size(207, 13)
        Me.lblSkladKomOtpada.TabIndex = 62
        Me.lblSkladKomOtpada.Text = "lblSkladKomOtpada"
        '
        'LookUpKomSkladiste
        '
        Me.LookUpKomSkladiste.EnterMoveNextControl = True
        Me.LookUpKomSkladiste.Location = New System.Drawing.Point(574, 116)
        Me.LookUpKomSkladiste.Name = "LookUpKomSkladiste"
        Me.LookUpKomSkladiste.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpKomSkladiste.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpKomSkladiste.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpKomSkladiste.Properties.DropDownRows = 10
        Me.LookUpKomSkladiste.Properties.NullText = ""
        Me.LookUpKomSkladiste.Properties.ShowFooter = False
        Me.LookUpKomSkladiste.Properties.ShowHeader = False
        Me.LookUpKomSkladiste.Size = New System.Drawing.Size(256, 20)
        Me.LookUpKomSkladiste.TabIndex = 8
        '
        'lblOznaka
        '
        Me.lblOznaka.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOznaka.Appearance.Options.UseFont = True
        Me.lblOznaka.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOznaka.Location = New System.Drawing.Point(337, 201)
        Me.lblOznaka.Name = "lblOznaka"
        Me.lblOznaka.Size = New System.Drawing.Size(46, 13)
        Me.lblOznaka.TabIndex = 60
        Me.lblOznaka.Text = "lblOznaka"
        '
        'txtOznaka
        '
        Me.txtOznaka.EnterMoveNextControl = True
        Me.txtOznaka.Location = New System.Drawing.Point(336, 220)
        Me.txtOznaka.Name = "txtOznaka"
        Me.txtOznaka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOznaka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOznaka.Properties.MaxLength = 30
        Me.txtOznaka.Size = New System.Drawing.Size(139, 20)
        Me.txtOznaka.TabIndex = 18
        '
        'lblDatumZavrsetka
        '
        Me.lblDatumZavrsetka.Location = New System.Drawing.Point(337, 45)
        Me.lblDatumZavrsetka.Name = "lblDatumZavrsetka"
        Me.lblDatumZavrsetka.Size = New System.Drawing.Size(89, 13)
        Me.lblDatumZavrsetka.TabIndex = 58
        Me.lblDatumZavrsetka.Text = "lblDatumZavrsetka"
        '
        'deDatumZavrsetka
        '
        Me.deDatumZavrsetka.EditValue = Nothing
        Me.deDatumZavrsetka.EnterMoveNextControl = True
        Me.deDatumZavrsetka.Location = New System.Drawing.Point(337, 64)
        Me.deDatumZavrsetka.Name = "deDatumZavrsetka"
        Me.deDatumZavrsetka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumZavrsetka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumZavrsetka.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumZavrsetka.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumZavrsetka.Properties.Mask.EditMask = ""
        Me.deDatumZavrsetka.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumZavrsetka.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumZavrsetka.Properties.NullDate = New Date(1939, 7, 7, 17, 12, 12, 0)
        Me.deDatumZavrsetka.Size = New System.Drawing.Size(110, 20)
        Me.deDatumZavrsetka.TabIndex = 4
        '
        'lblUgovor
        '
        Me.lblUgovor.Location = New System.Drawing.Point(62, 197)
        Me.lblUgovor.Name = "lblUgovor"
        Me.lblUgovor.Size = New System.Drawing.Size(44, 13)
        Me.lblUgovor.TabIndex = 14
        Me.lblUgovor.Text = "lblTender"
        '
        'LookUpUgovori
        '
        Me.LookUpUgovori.EnterMoveNextControl = True
        Me.LookUpUgovori.Location = New System.Drawing.Point(191, 194)
        Me.LookUpUgovori.Name = "LookUpUgovori"
        Me.LookUpUgovori.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpUgovori.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpUgovori.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpUgovori.Properties.DropDownRows = 10
        Me.LookUpUgovori.Properties.ImmediatePopup = True
        Me.LookUpUgovori.Properties.NullText = ""
        Me.LookUpUgovori.Properties.ShowFooter = False
        Me.LookUpUgovori.Properties.ShowHeader = False
        Me.LookUpUgovori.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpUgovori.Size = New System.Drawing.Size(139, 20)
        Me.LookUpUgovori.TabIndex = 15
        '
        'txtPrateciDok
        '
        Me.txtPrateciDok.EnterMoveNextControl = True
        Me.txtPrateciDok.Location = New System.Drawing.Point(191, 220)
        Me.txtPrateciDok.Name = "txtPrateciDok"
        Me.txtPrateciDok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPrateciDok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPrateciDok.Properties.MaxLength = 30
        Me.txtPrateciDok.Size = New System.Drawing.Size(139, 20)
        Me.txtPrateciDok.TabIndex = 17
        '
        'lblPrateciDOk
        '
        Me.lblPrateciDOk.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrateciDOk.Appearance.Options.UseFont = True
        Me.lblPrateciDOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrateciDOk.Location = New System.Drawing.Point(62, 223)
        Me.lblPrateciDOk.Name = "lblPrateciDOk"
        Me.lblPrateciDOk.Size = New System.Drawing.Size(63, 13)
        Me.lblPrateciDOk.TabIndex = 16
        Me.lblPrateciDOk.Text = "lblPrateciDOk"
        '
        'txtTKM
        '
        Me.txtTKM.EnterMoveNextControl = True
        Me.txtTKM.Location = New System.Drawing.Point(191, 116)
        Me.txtTKM.Name = "txtTKM"
        Me.txtTKM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTKM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTKM.Properties.MaxLength = 10
        Me.txtTKM.Size = New System.Drawing.Size(139, 20)
        Me.txtTKM.TabIndex = 7
        '
        'lblTKM
        '
        Me.lblTKM.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTKM.Appearance.Options.UseFont = True
        Me.lblTKM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTKM.Location = New System.Drawing.Point(62, 119)
        Me.lblTKM.Name = "lblTKM"
        Me.lblTKM.Size = New System.Drawing.Size(30, 13)
        Me.lblTKM.TabIndex = 6
        Me.lblTKM.Text = "lblTKM"
        '
        'lbnZaKupca
        '
        Me.lbnZaKupca.Location = New System.Drawing.Point(337, 171)
        Me.lbnZaKupca.Name = "lbnZaKupca"
        Me.lbnZaKupca.Size = New System.Drawing.Size(55, 13)
        Me.lbnZaKupca.TabIndex = 13
        Me.lbnZaKupca.Text = "lbnZaKupca"
        '
        'txtZaKupca
        '
        Me.txtZaKupca.EnterMoveNextControl = True
        Me.txtZaKupca.Location = New System.Drawing.Point(191, 168)
        Me.txtZaKupca.Name = "txtZaKupca"
        Me.txtZaKupca.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtZaKupca.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtZaKupca.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtZaKupca.Properties.MaxLength = 13
        Me.txtZaKupca.Size = New System.Drawing.Size(139, 20)
        Me.txtZaKupca.TabIndex = 12
        '
        'lblZaKupca
        '
        Me.lblZaKupca.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZaKupca.Appearance.Options.UseFont = True
        Me.lblZaKupca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblZaKupca.Location = New System.Drawing.Point(62, 171)
        Me.lblZaKupca.Name = "lblZaKupca"
        Me.lblZaKupca.Size = New System.Drawing.Size(51, 13)
        Me.lblZaKupca.TabIndex = 11
        Me.lblZaKupca.Text = "lblZaKupca"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(881, 7)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 57
        '
        'gcProgres
        '
        Me.gcProgres.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcProgres.Controls.Add(Me.TrackBar)
        Me.gcProgres.Location = New System.Drawing.Point(478, 25)
        Me.gcProgres.Name = "gcProgres"
        Me.gcProgres.Size = New System.Drawing.Size(371, 85)
        Me.gcProgres.TabIndex = 6
        Me.gcProgres.TabStop = True
        Me.gcProgres.Text = "gcProgres"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(779, 12)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 18
        Me.btnNovoZaglavlje.Text = "novo zaglavlje"
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFileDialog1"
        '
        'RadniNalogForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(997, 575)
        Me.Controls.Add(Me.btnNovoZaglavlje)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.btnKnjizi)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnServisi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnNovaStavka)
        Me.Controls.Add(Me.btnIzmjeniStavku)
        Me.Controls.Add(Me.SCC)
        Me.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.TLV)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("RadniNalogForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(994, 570)
        Me.Name = "RadniNalogForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "radni nalogi"
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmStavke.ResumeLayout(False)
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePoNormativu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCArtikli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVArtikli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpSkladistaNa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.Panel2.ResumeLayout(False)
        Me.pnlSta.Panel2.PerformLayout()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        CType(Me.deRok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKomOtpadPosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKomOtpadKOM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePostotakUdjela.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKoeficijentKolicine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpZaSifru.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMarza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcStanja, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcStanja.ResumeLayout(False)
        Me.gcStanja.PerformLayout()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupStavke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.ceVrijednostUsluge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpKomSkladiste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumZavrsetka.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumZavrsetka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpUgovori.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrateciDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTKM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZaKupca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcProgres, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcProgres.ResumeLayout(False)
        Me.gcProgres.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
