Partial Class CjenDobavBeldeliaForm
    Inherits DevExpress.XtraEditors.XtraForm


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CjenDobavBeldeliaForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_UparivanjeSifre = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_SetovanjeArtikla = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_RazduziParSifri = New System.Windows.Forms.ToolStripMenuItem()
        Me.gvCjeneDobavljaca = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCD_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_DOBAVLJAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDobavljac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_ORGBROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_FC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_ZT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_MARZAPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_CIJENABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_EAN13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_MASABRUTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_MASANETO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_ZAPREMINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_PAKOVANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_MARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_BREND = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_DOBAVGRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_NCNETO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_FIKSNANC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_OPISARTIKLA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_DOSTUPNOST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_STARANC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_PROMJENANC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_GARANCIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcImport = New DevExpress.XtraEditors.GroupControl()
        Me.txtLozinkaCertifikata = New DevExpress.XtraEditors.TextEdit()
        Me.lblLozinkaCertifikata = New DevExpress.XtraEditors.LabelControl()
        Me.btnBrowseCertifikat = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCertifikat = New DevExpress.XtraEditors.TextEdit()
        Me.lblCertifikat = New DevExpress.XtraEditors.LabelControl()
        Me.txtPassword = New DevExpress.XtraEditors.TextEdit()
        Me.lblLozinka = New DevExpress.XtraEditors.LabelControl()
        Me.txtUsername = New DevExpress.XtraEditors.TextEdit()
        Me.lblUsername = New DevExpress.XtraEditors.LabelControl()
        Me.cboDobavljac = New DevExpress.XtraEditors.LookUpEdit()
        Me.chkOstalo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkWebServisi = New DevExpress.XtraEditors.CheckEdit()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.GLEDobav = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblDobavljac = New DevExpress.XtraEditors.LabelControl()
        Me.btnPregled = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazImport = New DevExpress.XtraEditors.SimpleButton()
        Me.chkHeader = New DevExpress.XtraEditors.CheckEdit()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDatoteka = New DevExpress.XtraEditors.TextEdit()
        Me.lblOdabirDatoteke = New DevExpress.XtraEditors.LabelControl()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.cboIzborDobavljaca = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblCount = New DevExpress.XtraEditors.LabelControl()
        Me.gcSetovanjeArtikla = New DevExpress.XtraEditors.GroupControl()
        Me.lbnOriginalBroj = New DevExpress.XtraEditors.LabelControl()
        Me.lblTarifa = New DevExpress.XtraEditors.LabelControl()
        Me.rgNacinCijena = New DevExpress.XtraEditors.RadioGroup()
        Me.ceMPC = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMPC = New DevExpress.XtraEditors.LabelControl()
        Me.ceVPC = New DevExpress.XtraEditors.CalcEdit()
        Me.lblVPC = New DevExpress.XtraEditors.LabelControl()
        Me.ceMarza = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMarza = New DevExpress.XtraEditors.LabelControl()
        Me.ceNCNeto = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNCNeto = New DevExpress.XtraEditors.LabelControl()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKataloski = New DevExpress.XtraEditors.LabelControl()
        Me.chkProdajnaCijenaFiksirana = New DevExpress.XtraEditors.CheckEdit()
        Me.cePopust = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPopustPos = New DevExpress.XtraEditors.LabelControl()
        Me.ceNC = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNC = New DevExpress.XtraEditors.LabelControl()
        Me.chkReferentnaCijena = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDogovorenaCijena = New DevExpress.XtraEditors.CheckEdit()
        Me.lblNazivArtikla = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimiSetovanje = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkaziSetovanje = New DevExpress.XtraEditors.SimpleButton()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ProgresStanjaCjen = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.gcSetovanjeArtiklaCjen = New DevExpress.XtraEditors.GroupControl()
        Me.lbnMPCCjen = New DevExpress.XtraEditors.LabelControl()
        Me.lbnVPCCjen = New DevExpress.XtraEditors.LabelControl()
        Me.lblGrupaArtikla = New DevExpress.XtraEditors.LabelControl()
        Me.chkPrenesiDogovorenuuCjenDobav = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAktivan = New DevExpress.XtraEditors.CheckEdit()
        Me.lblRowHandleCjenDobav2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblReferentniID = New DevExpress.XtraEditors.LabelControl()
        Me.lbnOriginalBrojCjen = New DevExpress.XtraEditors.LabelControl()
        Me.lblTarifaCjen = New DevExpress.XtraEditors.LabelControl()
        Me.rgNacinCijenaCjen = New DevExpress.XtraEditors.RadioGroup()
        Me.ceMPCCjen = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMPCCjen = New DevExpress.XtraEditors.LabelControl()
        Me.ceVPCCjen = New DevExpress.XtraEditors.CalcEdit()
        Me.lblVPCCjen = New DevExpress.XtraEditors.LabelControl()
        Me.ceMarzaPosCjen = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMarzaCjen = New DevExpress.XtraEditors.LabelControl()
        Me.ceNCNetoCjen = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNCNetoCjen = New DevExpress.XtraEditors.LabelControl()
        Me.lbnSifraCjen = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKataloskiCjen = New DevExpress.XtraEditors.LabelControl()
        Me.chkProdajnaCijenaFiksiranaCjen = New DevExpress.XtraEditors.CheckEdit()
        Me.cePopustPosCjen = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPopustPosCjen = New DevExpress.XtraEditors.LabelControl()
        Me.ceNCCjen = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNCCjen = New DevExpress.XtraEditors.LabelControl()
        Me.chkReferentnaCijenaCjen = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDogovorenaCijenaCjen = New DevExpress.XtraEditors.CheckEdit()
        Me.lblNazivArtiklaCjen = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimiCjen = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazCjen = New DevExpress.XtraEditors.SimpleButton()
        Me.xTCArtikal = New DevExpress.XtraTab.XtraTabControl()
        Me.xTPArtikalInfo = New DevExpress.XtraTab.XtraTabPage()
        Me.lblNajnizaNC = New DevExpress.XtraEditors.LabelControl()
        Me.GCArtikalInfo = New DevExpress.XtraGrid.GridControl()
        Me.cm2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_PregledprodajeArtiklA = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_pregledRezervacijA = New System.Windows.Forms.ToolStripMenuItem()
        Me.gvArtikalInfo = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKLADISTENAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRASPOLOZIVO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRODAJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDNEVNIULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZERVACIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDNEVNIIZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTPNabavka = New DevExpress.XtraTab.XtraTabPage()
        Me.GCNabavka = New DevExpress.XtraGrid.GridControl()
        Me.GViewNabavka = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_FC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTPCjenDobav = New DevExpress.XtraTab.XtraTabPage()
        Me.GCCjenDobav2 = New DevExpress.XtraGrid.GridControl()
        Me.cm4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm4_UparivanjeSifre = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm4_RazduziParSifri = New System.Windows.Forms.ToolStripMenuItem()
        Me.gvCjenDobav2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCD_ID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_DOBAVLJAC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDobavljac2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_SIFRA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_KATBR2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_ORGBROJ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_NC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_POPUSTPOS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_NCNETO2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_MARZAPOS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_CIJENABEZ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_CIJENASA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_DATUM2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_STARANC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_PROMJENANC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_FIKSNANC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_DOSTUPNOST2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_GARANCIJA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCD_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcOdredivanjeSkladistaCijena = New DevExpress.XtraEditors.GroupControl()
        Me.btnSnimiSkladiste = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazSkladista = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpSkladista = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl()
        Me.GCCijene = New DevExpress.XtraGrid.GridControl()
        Me.cm3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_UparivanjeArtikalaCjenovnik = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_SetovanjeArtiklaCjenovnik = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_stanjeKodDobavljaca = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_OdredjivanjeMinimumMaximum = New System.Windows.Forms.ToolStripMenuItem()
        Me.gvCijene = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKC_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_MARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTAR_POSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_MINKOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_MAXKOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_AKTIVNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_ATRAKTIVANOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_ATRAKTIVANDO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKategorija = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProizvodjac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUvoznik = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZemljaPorijekla = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_PAKOVANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_VRSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_MINMARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_MARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_RANG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_CARINSKATARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_ROKDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_VS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_DATUMPRIJAVE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GARANCIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ORGBROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_STANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTP2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ProgressStanja = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.pnlUDobavljacima = New DevExpress.XtraEditors.PanelControl()
        Me.btnUparivanje = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImport = New DevExpress.XtraEditors.SimpleButton()
        Me.xTP3 = New DevExpress.XtraTab.XtraTabPage()
        Me.ProgressNeaktivnih = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.GCNeaktivniArtikli = New DevExpress.XtraGrid.GridControl()
        Me.cm5 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm5_AktivirajArtikal = New System.Windows.Forms.ToolStripMenuItem()
        Me.gvNeaktivniArtikli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKC_SKLADISTEn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_SIFRAn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBRn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIVn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JMn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_NCn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_MARZAn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENABEZn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENASAn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTAR_POSTOn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_MINKOLn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_MAXKOLn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_AKTIVNOn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKategorijan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProizvodjacn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUvoznikn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZemljaPorijeklan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_PAKOVANJEn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_VRSTAn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_MINMARZAn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_MARKAn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_RANGn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKIn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_VSn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_DATUMPRIJAVEn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV2n = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GARANCIJAn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ORGBROJn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.SplitContainerTP1 = New DevExpress.XtraEditors.SplitContainerControl()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.gvCjeneDobavljaca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcImport.SuspendLayout()
        CType(Me.txtLozinkaCertifikata.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCertifikat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDobavljac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOstalo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWebServisi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLEDobav.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIzborDobavljaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSetovanjeArtikla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSetovanjeArtikla.SuspendLayout()
        CType(Me.rgNacinCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMarza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNCNeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProdajnaCijenaFiksirana.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReferentnaCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDogovorenaCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.gcSetovanjeArtiklaCjen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSetovanjeArtiklaCjen.SuspendLayout()
        CType(Me.chkPrenesiDogovorenuuCjenDobav.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAktivan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgNacinCijenaCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPCCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVPCCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMarzaPosCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNCNetoCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProdajnaCijenaFiksiranaCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopustPosCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNCCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReferentnaCijenaCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDogovorenaCijenaCjen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTCArtikal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTCArtikal.SuspendLayout()
        Me.xTPArtikalInfo.SuspendLayout()
        CType(Me.GCArtikalInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm2.SuspendLayout()
        CType(Me.gvArtikalInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTPNabavka.SuspendLayout()
        CType(Me.GCNabavka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewNabavka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTPCjenDobav.SuspendLayout()
        CType(Me.GCCjenDobav2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm4.SuspendLayout()
        CType(Me.gvCjenDobav2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcOdredivanjeSkladistaCijena, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcOdredivanjeSkladistaCijena.SuspendLayout()
        CType(Me.LookUpSkladista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCCijene, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm3.SuspendLayout()
        CType(Me.gvCijene, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTP2.SuspendLayout()
        CType(Me.pnlUDobavljacima, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlUDobavljacima.SuspendLayout()
        Me.xTP3.SuspendLayout()
        CType(Me.GCNeaktivniArtikli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm5.SuspendLayout()
        CType(Me.gvNeaktivniArtikli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerTP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerTP1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerTP1.Panel1.SuspendLayout()
        CType(Me.SplitContainerTP1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerTP1.Panel2.SuspendLayout()
        Me.SplitContainerTP1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(1120, 36)
        Me.lblTIP.TabIndex = 4
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Novi" &
    ". Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kontni" &
    " plan kliknite na Print."
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(1081, 12)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 18
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.ContextMenuStrip = Me.cm
        Me.GControl.Location = New System.Drawing.Point(0, 39)
        Me.GControl.MainView = Me.gvCjeneDobavljaca
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(1086, 560)
        Me.GControl.TabIndex = 19
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCjeneDobavljaca})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_UparivanjeSifre, Me.cm_SetovanjeArtikla, Me.cm_RazduziParSifri})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(182, 70)
        '
        'cm_UparivanjeSifre
        '
        Me.cm_UparivanjeSifre.Image = CType(resources.GetObject("cm_UparivanjeSifre.Image"), System.Drawing.Image)
        Me.cm_UparivanjeSifre.Name = "cm_UparivanjeSifre"
        Me.cm_UparivanjeSifre.Size = New System.Drawing.Size(181, 22)
        Me.cm_UparivanjeSifre.Text = "cm_UparivanjeSifre"
        '
        'cm_SetovanjeArtikla
        '
        Me.cm_SetovanjeArtikla.Image = CType(resources.GetObject("cm_SetovanjeArtikla.Image"), System.Drawing.Image)
        Me.cm_SetovanjeArtikla.Name = "cm_SetovanjeArtikla"
        Me.cm_SetovanjeArtikla.Size = New System.Drawing.Size(181, 22)
        Me.cm_SetovanjeArtikla.Text = "cm_SetovanjeArtikla"
        Me.cm_SetovanjeArtikla.Visible = False
        '
        'cm_RazduziParSifri
        '
        Me.cm_RazduziParSifri.Image = CType(resources.GetObject("cm_RazduziParSifri.Image"), System.Drawing.Image)
        Me.cm_RazduziParSifri.Name = "cm_RazduziParSifri"
        Me.cm_RazduziParSifri.Size = New System.Drawing.Size(181, 22)
        Me.cm_RazduziParSifri.Text = "cm_RazduziParSifri"
        '
        'gvCjeneDobavljaca
        '
        Me.gvCjeneDobavljaca.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCD_ID, Me.colCD_DOBAVLJAC, Me.colDobavljac, Me.colCD_SIFRA, Me.colCD_KATBR, Me.colCD_ORGBROJ, Me.colCD_NAZIV, Me.colCD_FC, Me.colCD_ZT, Me.colCD_NC, Me.colCD_MARZAPOS, Me.colCD_CIJENABEZ, Me.colCD_CIJENASA, Me.colCD_TARIFA, Me.colCD_DATUM, Me.colCD_EAN13, Me.colCD_MASABRUTO, Me.colCD_MASANETO, Me.colCD_ZAPREMINA, Me.colCD_PAKOVANJE, Me.colCD_MARKA, Me.colCD_BREND, Me.colCD_DOBAVGRUPA, Me.colCD_NCNETO, Me.colCD_POPUSTPOS, Me.colCD_FIKSNANC, Me.colCD_OPISARTIKLA, Me.colCD_DOSTUPNOST, Me.colCD_STARANC, Me.colCD_PROMJENANC, Me.colCD_GARANCIJA})
        Me.gvCjeneDobavljaca.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvCjeneDobavljaca.GridControl = Me.GControl
        Me.gvCjeneDobavljaca.Name = "gvCjeneDobavljaca"
        Me.gvCjeneDobavljaca.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvCjeneDobavljaca.OptionsLayout.StoreAllOptions = True
        Me.gvCjeneDobavljaca.OptionsLayout.StoreAppearance = True
        Me.gvCjeneDobavljaca.OptionsNavigation.UseTabKey = False
        Me.gvCjeneDobavljaca.OptionsView.ShowAutoFilterRow = True
        Me.gvCjeneDobavljaca.OptionsView.ShowGroupedColumns = True
        Me.gvCjeneDobavljaca.OptionsView.ShowIndicator = False
        '
        'colCD_ID
        '
        Me.colCD_ID.FieldName = "CD_ID"
        Me.colCD_ID.Name = "colCD_ID"
        Me.colCD_ID.OptionsColumn.AllowEdit = False
        Me.colCD_ID.OptionsColumn.AllowFocus = False
        Me.colCD_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colCD_DOBAVLJAC
        '
        Me.colCD_DOBAVLJAC.FieldName = "CD_DOBAVLJAC"
        Me.colCD_DOBAVLJAC.Name = "colCD_DOBAVLJAC"
        Me.colCD_DOBAVLJAC.OptionsColumn.AllowEdit = False
        Me.colCD_DOBAVLJAC.OptionsColumn.AllowFocus = False
        Me.colCD_DOBAVLJAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCD_DOBAVLJAC.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colDobavljac
        '
        Me.colDobavljac.FieldName = "Dobavljac"
        Me.colDobavljac.Name = "colDobavljac"
        Me.colDobavljac.OptionsColumn.AllowEdit = False
        Me.colDobavljac.OptionsColumn.AllowFocus = False
        Me.colDobavljac.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDobavljac.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colDobavljac.Visible = True
        Me.colDobavljac.VisibleIndex = 0
        Me.colDobavljac.Width = 88
        '
        'colCD_SIFRA
        '
        Me.colCD_SIFRA.FieldName = "CD_SIFRA"
        Me.colCD_SIFRA.Name = "colCD_SIFRA"
        Me.colCD_SIFRA.OptionsColumn.AllowEdit = False
        Me.colCD_SIFRA.OptionsColumn.AllowFocus = False
        Me.colCD_SIFRA.Visible = True
        Me.colCD_SIFRA.VisibleIndex = 1
        Me.colCD_SIFRA.Width = 88
        '
        'colCD_KATBR
        '
        Me.colCD_KATBR.FieldName = "CD_KATBR"
        Me.colCD_KATBR.Name = "colCD_KATBR"
        Me.colCD_KATBR.OptionsColumn.AllowEdit = False
        Me.colCD_KATBR.OptionsColumn.AllowFocus = False
        Me.colCD_KATBR.OptionsColumn.AllowShowHide = False
        Me.colCD_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colCD_KATBR.Visible = True
        Me.colCD_KATBR.VisibleIndex = 2
        Me.colCD_KATBR.Width = 88
        '
        'colCD_ORGBROJ
        '
        Me.colCD_ORGBROJ.FieldName = "CD_ORGBROJ"
        Me.colCD_ORGBROJ.Name = "colCD_ORGBROJ"
        Me.colCD_ORGBROJ.OptionsColumn.AllowEdit = False
        Me.colCD_ORGBROJ.OptionsColumn.AllowFocus = False
        Me.colCD_ORGBROJ.OptionsColumn.AllowShowHide = False
        Me.colCD_ORGBROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colCD_ORGBROJ.Visible = True
        Me.colCD_ORGBROJ.VisibleIndex = 3
        '
        'colCD_NAZIV
        '
        Me.colCD_NAZIV.FieldName = "CD_NAZIV"
        Me.colCD_NAZIV.Name = "colCD_NAZIV"
        Me.colCD_NAZIV.OptionsColumn.AllowEdit = False
        Me.colCD_NAZIV.OptionsColumn.AllowFocus = False
        Me.colCD_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCD_NAZIV.Visible = True
        Me.colCD_NAZIV.VisibleIndex = 4
        Me.colCD_NAZIV.Width = 120
        '
        'colCD_FC
        '
        Me.colCD_FC.DisplayFormat.FormatString = "n2"
        Me.colCD_FC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_FC.FieldName = "CD_FC"
        Me.colCD_FC.Name = "colCD_FC"
        Me.colCD_FC.OptionsColumn.AllowEdit = False
        Me.colCD_FC.OptionsColumn.AllowFocus = False
        Me.colCD_FC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colCD_FC.Visible = True
        Me.colCD_FC.VisibleIndex = 5
        Me.colCD_FC.Width = 86
        '
        'colCD_ZT
        '
        Me.colCD_ZT.DisplayFormat.FormatString = "n2"
        Me.colCD_ZT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_ZT.FieldName = "CD_ZT"
        Me.colCD_ZT.Name = "colCD_ZT"
        Me.colCD_ZT.OptionsColumn.AllowEdit = False
        Me.colCD_ZT.OptionsColumn.AllowFocus = False
        '
        'colCD_NC
        '
        Me.colCD_NC.DisplayFormat.FormatString = "n2"
        Me.colCD_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_NC.FieldName = "CD_NC"
        Me.colCD_NC.Name = "colCD_NC"
        Me.colCD_NC.OptionsColumn.AllowEdit = False
        Me.colCD_NC.OptionsColumn.AllowFocus = False
        Me.colCD_NC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colCD_NC.Visible = True
        Me.colCD_NC.VisibleIndex = 6
        Me.colCD_NC.Width = 86
        '
        'colCD_MARZAPOS
        '
        Me.colCD_MARZAPOS.DisplayFormat.FormatString = "n2"
        Me.colCD_MARZAPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_MARZAPOS.FieldName = "CD_MARZAPOS"
        Me.colCD_MARZAPOS.Name = "colCD_MARZAPOS"
        Me.colCD_MARZAPOS.OptionsColumn.AllowEdit = False
        Me.colCD_MARZAPOS.OptionsColumn.AllowFocus = False
        Me.colCD_MARZAPOS.Visible = True
        Me.colCD_MARZAPOS.VisibleIndex = 7
        Me.colCD_MARZAPOS.Width = 98
        '
        'colCD_CIJENABEZ
        '
        Me.colCD_CIJENABEZ.Caption = "cijenabez"
        Me.colCD_CIJENABEZ.DisplayFormat.FormatString = "n2"
        Me.colCD_CIJENABEZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_CIJENABEZ.FieldName = "CD_CIJENABEZ"
        Me.colCD_CIJENABEZ.Name = "colCD_CIJENABEZ"
        Me.colCD_CIJENABEZ.OptionsColumn.AllowEdit = False
        Me.colCD_CIJENABEZ.OptionsColumn.AllowFocus = False
        Me.colCD_CIJENABEZ.Visible = True
        Me.colCD_CIJENABEZ.VisibleIndex = 8
        Me.colCD_CIJENABEZ.Width = 86
        '
        'colCD_CIJENASA
        '
        Me.colCD_CIJENASA.Caption = "cijenasa"
        Me.colCD_CIJENASA.DisplayFormat.FormatString = "n2"
        Me.colCD_CIJENASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_CIJENASA.FieldName = "CD_CIJENASA"
        Me.colCD_CIJENASA.Name = "colCD_CIJENASA"
        Me.colCD_CIJENASA.OptionsColumn.AllowEdit = False
        Me.colCD_CIJENASA.OptionsColumn.AllowFocus = False
        Me.colCD_CIJENASA.Visible = True
        Me.colCD_CIJENASA.VisibleIndex = 9
        Me.colCD_CIJENASA.Width = 86
        '
        'colCD_TARIFA
        '
        Me.colCD_TARIFA.FieldName = "CD_TARIFA"
        Me.colCD_TARIFA.Name = "colCD_TARIFA"
        Me.colCD_TARIFA.OptionsColumn.AllowEdit = False
        Me.colCD_TARIFA.OptionsColumn.AllowFocus = False
        '
        'colCD_DATUM
        '
        Me.colCD_DATUM.DisplayFormat.FormatString = "d"
        Me.colCD_DATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCD_DATUM.FieldName = "CD_DATUM"
        Me.colCD_DATUM.Name = "colCD_DATUM"
        Me.colCD_DATUM.OptionsColumn.AllowEdit = False
        Me.colCD_DATUM.OptionsColumn.AllowFocus = False
        Me.colCD_DATUM.Visible = True
        Me.colCD_DATUM.VisibleIndex = 10
        Me.colCD_DATUM.Width = 86
        '
        'colCD_EAN13
        '
        Me.colCD_EAN13.FieldName = "CD_EAN13"
        Me.colCD_EAN13.Name = "colCD_EAN13"
        Me.colCD_EAN13.OptionsColumn.AllowEdit = False
        Me.colCD_EAN13.OptionsColumn.AllowFocus = False
        '
        'colCD_MASABRUTO
        '
        Me.colCD_MASABRUTO.DisplayFormat.FormatString = "n2"
        Me.colCD_MASABRUTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_MASABRUTO.FieldName = "CD_MASABRUTO"
        Me.colCD_MASABRUTO.Name = "colCD_MASABRUTO"
        Me.colCD_MASABRUTO.OptionsColumn.AllowEdit = False
        Me.colCD_MASABRUTO.OptionsColumn.AllowFocus = False
        '
        'colCD_MASANETO
        '
        Me.colCD_MASANETO.DisplayFormat.FormatString = "n2"
        Me.colCD_MASANETO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_MASANETO.FieldName = "CD_MASANETO"
        Me.colCD_MASANETO.Name = "colCD_MASANETO"
        Me.colCD_MASANETO.OptionsColumn.AllowEdit = False
        Me.colCD_MASANETO.OptionsColumn.AllowFocus = False
        '
        'colCD_ZAPREMINA
        '
        Me.colCD_ZAPREMINA.DisplayFormat.FormatString = "n2"
        Me.colCD_ZAPREMINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_ZAPREMINA.FieldName = "CD_ZAPREMINA"
        Me.colCD_ZAPREMINA.Name = "colCD_ZAPREMINA"
        Me.colCD_ZAPREMINA.OptionsColumn.AllowEdit = False
        Me.colCD_ZAPREMINA.OptionsColumn.AllowFocus = False
        '
        'colCD_PAKOVANJE
        '
        Me.colCD_PAKOVANJE.DisplayFormat.FormatString = "n2"
        Me.colCD_PAKOVANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_PAKOVANJE.FieldName = "CD_PAKOVANJE"
        Me.colCD_PAKOVANJE.Name = "colCD_PAKOVANJE"
        Me.colCD_PAKOVANJE.OptionsColumn.AllowEdit = False
        Me.colCD_PAKOVANJE.OptionsColumn.AllowFocus = False
        '
        'colCD_MARKA
        '
        Me.colCD_MARKA.FieldName = "CD_MARKA"
        Me.colCD_MARKA.Name = "colCD_MARKA"
        Me.colCD_MARKA.OptionsColumn.AllowEdit = False
        Me.colCD_MARKA.OptionsColumn.AllowFocus = False
        '
        'colCD_BREND
        '
        Me.colCD_BREND.FieldName = "CD_BREND"
        Me.colCD_BREND.Name = "colCD_BREND"
        Me.colCD_BREND.OptionsColumn.AllowEdit = False
        Me.colCD_BREND.OptionsColumn.AllowFocus = False
        '
        'colCD_DOBAVGRUPA
        '
        Me.colCD_DOBAVGRUPA.FieldName = "CD_DOBAVGRUPA"
        Me.colCD_DOBAVGRUPA.Name = "colCD_DOBAVGRUPA"
        Me.colCD_DOBAVGRUPA.OptionsColumn.AllowEdit = False
        Me.colCD_DOBAVGRUPA.OptionsColumn.AllowFocus = False
        Me.colCD_DOBAVGRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCD_DOBAVGRUPA.Visible = True
        Me.colCD_DOBAVGRUPA.VisibleIndex = 11
        '
        'colCD_NCNETO
        '
        Me.colCD_NCNETO.DisplayFormat.FormatString = "n2"
        Me.colCD_NCNETO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_NCNETO.FieldName = "CD_NCNETO"
        Me.colCD_NCNETO.Name = "colCD_NCNETO"
        Me.colCD_NCNETO.OptionsColumn.AllowEdit = False
        Me.colCD_NCNETO.OptionsColumn.AllowFocus = False
        Me.colCD_NCNETO.Visible = True
        Me.colCD_NCNETO.VisibleIndex = 12
        '
        'colCD_POPUSTPOS
        '
        Me.colCD_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colCD_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_POPUSTPOS.FieldName = "CD_POPUSTPOS"
        Me.colCD_POPUSTPOS.Name = "colCD_POPUSTPOS"
        Me.colCD_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colCD_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colCD_POPUSTPOS.Visible = True
        Me.colCD_POPUSTPOS.VisibleIndex = 13
        '
        'colCD_FIKSNANC
        '
        Me.colCD_FIKSNANC.FieldName = "CD_FIKSNANC"
        Me.colCD_FIKSNANC.Name = "colCD_FIKSNANC"
        Me.colCD_FIKSNANC.OptionsColumn.AllowEdit = False
        Me.colCD_FIKSNANC.OptionsColumn.AllowFocus = False
        Me.colCD_FIKSNANC.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colCD_FIKSNANC.Visible = True
        Me.colCD_FIKSNANC.VisibleIndex = 15
        '
        'colCD_OPISARTIKLA
        '
        Me.colCD_OPISARTIKLA.FieldName = "CD_OPISARTIKLA"
        Me.colCD_OPISARTIKLA.Name = "colCD_OPISARTIKLA"
        Me.colCD_OPISARTIKLA.OptionsColumn.AllowEdit = False
        Me.colCD_OPISARTIKLA.OptionsColumn.AllowFocus = False
        Me.colCD_OPISARTIKLA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCD_OPISARTIKLA.Visible = True
        Me.colCD_OPISARTIKLA.VisibleIndex = 14
        '
        'colCD_DOSTUPNOST
        '
        Me.colCD_DOSTUPNOST.FieldName = "CD_DOSTUPNOST"
        Me.colCD_DOSTUPNOST.Name = "colCD_DOSTUPNOST"
        Me.colCD_DOSTUPNOST.OptionsColumn.AllowEdit = False
        Me.colCD_DOSTUPNOST.OptionsColumn.AllowFocus = False
        Me.colCD_DOSTUPNOST.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colCD_DOSTUPNOST.Visible = True
        Me.colCD_DOSTUPNOST.VisibleIndex = 16
        '
        'colCD_STARANC
        '
        Me.colCD_STARANC.DisplayFormat.FormatString = "n2"
        Me.colCD_STARANC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCD_STARANC.FieldName = "CD_STARANC"
        Me.colCD_STARANC.Name = "colCD_STARANC"
        Me.colCD_STARANC.OptionsColumn.AllowEdit = False
        Me.colCD_STARANC.OptionsColumn.AllowFocus = False
        Me.colCD_STARANC.Visible = True
        Me.colCD_STARANC.VisibleIndex = 17
        '
        'colCD_PROMJENANC
        '
        Me.colCD_PROMJENANC.FieldName = "CD_PROMJENANC"
        Me.colCD_PROMJENANC.Name = "colCD_PROMJENANC"
        Me.colCD_PROMJENANC.OptionsColumn.AllowEdit = False
        Me.colCD_PROMJENANC.OptionsColumn.AllowFocus = False
        Me.colCD_PROMJENANC.Visible = True
        Me.colCD_PROMJENANC.VisibleIndex = 18
        '
        'colCD_GARANCIJA
        '
        Me.colCD_GARANCIJA.FieldName = "CD_GARANCIJA"
        Me.colCD_GARANCIJA.Name = "colCD_GARANCIJA"
        Me.colCD_GARANCIJA.OptionsColumn.AllowEdit = False
        Me.colCD_GARANCIJA.OptionsColumn.AllowFocus = False
        Me.colCD_GARANCIJA.Visible = True
        Me.colCD_GARANCIJA.VisibleIndex = 19
        '
        'gcImport
        '
        Me.gcImport.Controls.Add(Me.txtLozinkaCertifikata)
        Me.gcImport.Controls.Add(Me.lblLozinkaCertifikata)
        Me.gcImport.Controls.Add(Me.btnBrowseCertifikat)
        Me.gcImport.Controls.Add(Me.txtCertifikat)
        Me.gcImport.Controls.Add(Me.lblCertifikat)
        Me.gcImport.Controls.Add(Me.txtPassword)
        Me.gcImport.Controls.Add(Me.lblLozinka)
        Me.gcImport.Controls.Add(Me.txtUsername)
        Me.gcImport.Controls.Add(Me.lblUsername)
        Me.gcImport.Controls.Add(Me.cboDobavljac)
        Me.gcImport.Controls.Add(Me.chkOstalo)
        Me.gcImport.Controls.Add(Me.chkWebServisi)
        Me.gcImport.Controls.Add(Me.RadioGroup1)
        Me.gcImport.Controls.Add(Me.GLEDobav)
        Me.gcImport.Controls.Add(Me.lblDobavljac)
        Me.gcImport.Controls.Add(Me.btnPregled)
        Me.gcImport.Controls.Add(Me.btnOtkazImport)
        Me.gcImport.Controls.Add(Me.chkHeader)
        Me.gcImport.Controls.Add(Me.btnBrowse)
        Me.gcImport.Controls.Add(Me.txtDatoteka)
        Me.gcImport.Controls.Add(Me.lblOdabirDatoteke)
        Me.gcImport.Location = New System.Drawing.Point(573, 59)
        Me.gcImport.Name = "gcImport"
        Me.gcImport.Size = New System.Drawing.Size(457, 392)
        Me.gcImport.TabIndex = 20
        Me.gcImport.Text = "Import"
        Me.gcImport.Visible = False
        '
        'txtLozinkaCertifikata
        '
        Me.txtLozinkaCertifikata.Location = New System.Drawing.Point(301, 139)
        Me.txtLozinkaCertifikata.Name = "txtLozinkaCertifikata"
        Me.txtLozinkaCertifikata.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtLozinkaCertifikata.Size = New System.Drawing.Size(131, 20)
        Me.txtLozinkaCertifikata.TabIndex = 10
        '
        'lblLozinkaCertifikata
        '
        Me.lblLozinkaCertifikata.Location = New System.Drawing.Point(301, 120)
        Me.lblLozinkaCertifikata.Name = "lblLozinkaCertifikata"
        Me.lblLozinkaCertifikata.Size = New System.Drawing.Size(86, 13)
        Me.lblLozinkaCertifikata.TabIndex = 9
        Me.lblLozinkaCertifikata.Text = "Lozinka certifikata"
        '
        'btnBrowseCertifikat
        '
        Me.btnBrowseCertifikat.Location = New System.Drawing.Point(264, 138)
        Me.btnBrowseCertifikat.Name = "btnBrowseCertifikat"
        Me.btnBrowseCertifikat.Size = New System.Drawing.Size(31, 21)
        Me.btnBrowseCertifikat.TabIndex = 8
        Me.btnBrowseCertifikat.TabStop = False
        Me.btnBrowseCertifikat.Text = "..."
        '
        'txtCertifikat
        '
        Me.txtCertifikat.Location = New System.Drawing.Point(26, 139)
        Me.txtCertifikat.Name = "txtCertifikat"
        Me.txtCertifikat.Size = New System.Drawing.Size(232, 20)
        Me.txtCertifikat.TabIndex = 7
        '
        'lblCertifikat
        '
        Me.lblCertifikat.Location = New System.Drawing.Point(26, 120)
        Me.lblCertifikat.Name = "lblCertifikat"
        Me.lblCertifikat.Size = New System.Drawing.Size(142, 13)
        Me.lblCertifikat.TabIndex = 6
        Me.lblCertifikat.Text = "Lokacija klijentskog certifikata"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(223, 94)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(209, 20)
        Me.txtPassword.TabIndex = 5
        '
        'lblLozinka
        '
        Me.lblLozinka.Location = New System.Drawing.Point(223, 75)
        Me.lblLozinka.Name = "lblLozinka"
        Me.lblLozinka.Size = New System.Drawing.Size(35, 13)
        Me.lblLozinka.TabIndex = 4
        Me.lblLozinka.Text = "Lozinka"
        '
        'txtUsername
        '
        Me.txtUsername.Location = New System.Drawing.Point(26, 94)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(191, 20)
        Me.txtUsername.TabIndex = 3
        '
        'lblUsername
        '
        Me.lblUsername.Location = New System.Drawing.Point(26, 75)
        Me.lblUsername.Name = "lblUsername"
        Me.lblUsername.Size = New System.Drawing.Size(66, 13)
        Me.lblUsername.TabIndex = 2
        Me.lblUsername.Text = "Korisničko ime"
        '
        'cboDobavljac
        '
        Me.cboDobavljac.Location = New System.Drawing.Point(26, 49)
        Me.cboDobavljac.Name = "cboDobavljac"
        Me.cboDobavljac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDobavljac.Properties.DropDownRows = 4
        Me.cboDobavljac.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboDobavljac.Properties.PopupSizeable = False
        Me.cboDobavljac.Properties.PopupWidth = 145
        Me.cboDobavljac.Properties.ShowFooter = False
        Me.cboDobavljac.Properties.ShowHeader = False
        Me.cboDobavljac.Size = New System.Drawing.Size(191, 20)
        Me.cboDobavljac.TabIndex = 1
        '
        'chkOstalo
        '
        Me.chkOstalo.Location = New System.Drawing.Point(5, 180)
        Me.chkOstalo.Name = "chkOstalo"
        Me.chkOstalo.Properties.Caption = "chkOstalo"
        Me.chkOstalo.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkOstalo.Properties.RadioGroupIndex = 10
        Me.chkOstalo.Size = New System.Drawing.Size(270, 20)
        Me.chkOstalo.TabIndex = 11
        Me.chkOstalo.TabStop = False
        '
        'chkWebServisi
        '
        Me.chkWebServisi.EditValue = True
        Me.chkWebServisi.Location = New System.Drawing.Point(5, 24)
        Me.chkWebServisi.Name = "chkWebServisi"
        Me.chkWebServisi.Properties.Caption = "chkWebServisi"
        Me.chkWebServisi.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkWebServisi.Properties.RadioGroupIndex = 10
        Me.chkWebServisi.Size = New System.Drawing.Size(270, 20)
        Me.chkWebServisi.TabIndex = 0
        '
        'RadioGroup1
        '
        Me.RadioGroup1.EditValue = CType(0S, Short)
        Me.RadioGroup1.Enabled = False
        Me.RadioGroup1.Location = New System.Drawing.Point(26, 250)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "MS Excel"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "dBase IV"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Short), "Text Fajl")})
        Me.RadioGroup1.Size = New System.Drawing.Size(317, 29)
        Me.RadioGroup1.TabIndex = 15
        '
        'GLEDobav
        '
        Me.GLEDobav.Location = New System.Drawing.Point(26, 327)
        Me.GLEDobav.Name = "GLEDobav"
        Me.GLEDobav.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GLEDobav.Properties.PopupFormSize = New System.Drawing.Size(500, 0)
        Me.GLEDobav.Properties.PopupView = Me.GridLookUpEdit1View
        Me.GLEDobav.Size = New System.Drawing.Size(389, 20)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
