Partial Class ObracunPlataForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ObracunPlataForm))
        Me.scGlavni = New DevExpress.XtraEditors.SplitContainerControl()
        Me.rgChecks = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.gcObracuni = New DevExpress.XtraGrid.GridControl()
        Me.GVObracuni = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPLZ_GODINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLZ_MJESEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMJESEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLZ_DIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLZ_ENTITET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLZ_IDzag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colENTITET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLZ_DATUMISPLATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.comboOpcije = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.cm_Sta = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_email = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_print = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPLS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_RADNIK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRADNIK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_BENEFICIRANISTAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_SATI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_BRUTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_NETO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_MR_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_PIOR_POSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_PIOR_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_ZDRR_POSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_ZDRR_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_NEZR_POSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_NEZR_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_POR_POSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_POR_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_DJER_POSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_DJER_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_OBUSTAVE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_DODACI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_CASH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_LICNI_KOEF_ODBITKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_OPOREZIVI_DOHODAK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_OSOBNI_ODBITAK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_DATUM_VRIJEME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_VRSTAISPLATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_DOPRINOSIR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_KOEFPLATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_DODATNIKOEF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_MR_GOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_MR_KOEF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_PIO_DOD_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJMBG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNETO_DODACI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlZAG = New DevExpress.XtraEditors.PanelControl()
        Me.chkBezObustava = New DevExpress.XtraEditors.CheckEdit()
        Me.lblNoviObracun = New DevExpress.XtraEditors.LabelControl()
        Me.chkSnimiSamoZaglavlje = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblDobitTuristickeSume = New DevExpress.XtraEditors.LabelControl()
        Me.cePLZ_SUME = New DevExpress.XtraEditors.CalcEdit()
        Me.cePLZ_TURISTICKE = New DevExpress.XtraEditors.CalcEdit()
        Me.cePLZ_DOBIT = New DevExpress.XtraEditors.CalcEdit()
        Me.cePLZ_KOM_IZNOS2 = New DevExpress.XtraEditors.CalcEdit()
        Me.cePLZ_KOM_IZNOS = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPLZ_KOM_IZNOS = New DevExpress.XtraEditors.LabelControl()
        Me.cePLZ_INVAL_IZNOS = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPLZ_INVAL_IZNOS = New DevExpress.XtraEditors.LabelControl()
        Me.lblPLZ_DJER_POSTO = New DevExpress.XtraEditors.LabelControl()
        Me.cePLZ_DJER_POSTO = New DevExpress.XtraEditors.CalcEdit()
        Me.lblStopePorezaIDoprinosa = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrstaIsplate = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblPLZ_ZDRR_POSTO = New DevExpress.XtraEditors.LabelControl()
        Me.lblPLZ_PIOR_POSTO = New DevExpress.XtraEditors.LabelControl()
        Me.lblPLZ_NEZR_POSTO = New DevExpress.XtraEditors.LabelControl()
        Me.cePLZ_POREZV_POSTO = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPLZ_POREZ_POSTO = New DevExpress.XtraEditors.LabelControl()
        Me.cePLZ_POREZN_POSTO = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPLZ_POREZN_POSTO = New DevExpress.XtraEditors.LabelControl()
        Me.cePLZ_POREZ_POSTO = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPLZ_POREZV_POSTO = New DevExpress.XtraEditors.LabelControl()
        Me.cePLZ_NEZF_POSTO = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPLZ_VrstaIsplate = New DevExpress.XtraEditors.LabelControl()
        Me.lblNaTeretFirme = New DevExpress.XtraEditors.LabelControl()
        Me.txtPLZ_DATUMISPLATE = New DevExpress.XtraEditors.TextEdit()
        Me.lblPLZ_DATUMISPLATE = New DevExpress.XtraEditors.LabelControl()
        Me.cePLZ_NEZR_POSTO = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNaTeretZaposlenog = New DevExpress.XtraEditors.LabelControl()
        Me.cePLZ_PIOF_POSTO = New DevExpress.XtraEditors.CalcEdit()
        Me.cePLZ_ZDRR_POSTO = New DevExpress.XtraEditors.CalcEdit()
        Me.cePLZ_PIOR_POSTO = New DevExpress.XtraEditors.CalcEdit()
        Me.cePLZ_ZDRF_POSTO = New DevExpress.XtraEditors.CalcEdit()
        Me.txtPLZ_GODINA = New DevExpress.XtraEditors.TextEdit()
        Me.lblPLZ_GODINA = New DevExpress.XtraEditors.LabelControl()
        Me.cePLZ_LICNI_ODBITAK = New DevExpress.XtraEditors.CalcEdit()
        Me.cePLZ_OSNOV = New DevExpress.XtraEditors.CalcEdit()
        Me.cePLZ_FOND = New DevExpress.XtraEditors.CalcEdit()
        Me.cePLZ_DIO = New DevExpress.XtraEditors.CalcEdit()
        Me.rgEntiteti = New DevExpress.XtraEditors.RadioGroup()
        Me.btnSnimiZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkaziZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPLZ_LICNI_ODBITAK = New DevExpress.XtraEditors.LabelControl()
        Me.lblPLZ_OSNOV = New DevExpress.XtraEditors.LabelControl()
        Me.lblPLZ_FOND = New DevExpress.XtraEditors.LabelControl()
        Me.lblPLZ_DIO = New DevExpress.XtraEditors.LabelControl()
        Me.lblPLZ_MJESEC = New DevExpress.XtraEditors.LabelControl()
        Me.lookupPLZ_MJESEC = New DevExpress.XtraEditors.LookUpEdit()
        Me.pcKnjizenje = New DevExpress.XtraEditors.PanelControl()
        Me.btnPosto = New DevExpress.XtraEditors.SimpleButton()
        Me.lblKomore2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrosakKomore2 = New DevExpress.XtraEditors.TextEdit()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.txtObavezaKomore2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakKomore = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaKomore = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakInvalidi = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaInvalidi = New DevExpress.XtraEditors.TextEdit()
        Me.lblKomore = New DevExpress.XtraEditors.LabelControl()
        Me.lblInvalidi = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrosakDJE = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaDJE = New DevExpress.XtraEditors.TextEdit()
        Me.lblDjecijaZastita = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrosakNEZR = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakZDRR = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakPIOR = New DevExpress.XtraEditors.TextEdit()
        Me.lblTroskovi = New DevExpress.XtraEditors.LabelControl()
        Me.lblTrosakZaposleni = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrosakVODA = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaVODA = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakNEPOG = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaNEPOG = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakPOREZ = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaPOREZ = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakNEZF = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaNEZ = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakZDRF = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaZDR = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakPIOF = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaPIO = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaOBUST = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakNETO = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaNETO = New DevExpress.XtraEditors.TextEdit()
        Me.lblNakVODAST = New DevExpress.XtraEditors.LabelControl()
        Me.lblNakNEPST = New DevExpress.XtraEditors.LabelControl()
        Me.lblPOREZST = New DevExpress.XtraEditors.LabelControl()
        Me.lblNEZST = New DevExpress.XtraEditors.LabelControl()
        Me.lblZdrST = New DevExpress.XtraEditors.LabelControl()
        Me.lblPIOST = New DevExpress.XtraEditors.LabelControl()
        Me.lblObustaveST = New DevExpress.XtraEditors.LabelControl()
        Me.lblTrosakFirma = New DevExpress.XtraEditors.LabelControl()
        Me.lblObaveza = New DevExpress.XtraEditors.LabelControl()
        Me.lblNazivobaveze = New DevExpress.XtraEditors.LabelControl()
        Me.lblDefkonta = New DevExpress.XtraEditors.LabelControl()
        Me.lblNetoST = New DevExpress.XtraEditors.LabelControl()
        Me.chkPoRadiku = New DevExpress.XtraEditors.CheckEdit()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDodajZaposlene = New DevExpress.XtraEditors.SimpleButton()
        Me.gcDodajRadnike = New DevExpress.XtraGrid.GridControl()
        Me.gvDodajRadnike = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colP_SIFRA_Vratiti = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV_Vratiti = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_OBRJED_Vrati = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCDodavanjeRadnika = New DevExpress.XtraEditors.GroupControl()
        Me.btnOtkaziDodavanjeRadnika = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControlFinNalog = New DevExpress.XtraEditors.GroupControl()
        Me.lblDatumNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumNaloga = New DevExpress.XtraEditors.DateEdit()
        Me.btnOtkaziFinNalog = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControlNaknade = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpObrJed = New DevExpress.XtraEditors.LookUpEdit()
        Me.rgNaknadeVrste = New DevExpress.XtraEditors.RadioGroup()
        Me.lblTIPNaknade = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimiNaknade = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkaziNaknade = New DevExpress.XtraEditors.SimpleButton()
        Me.ceIznosNaknade = New DevExpress.XtraEditors.CalcEdit()
        Me.lblIznosNaknade = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpNaknade = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControlDatumIsplate = New DevExpress.XtraEditors.GroupControl()
        Me.deDatumIsplate = New DevExpress.XtraEditors.DateEdit()
        Me.btnSnimiDatumIsplate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkaziDatumIspate = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDatumIsplate = New DevExpress.XtraEditors.LabelControl()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.GroupControlImportXML = New DevExpress.XtraEditors.GroupControl()
        Me.rgIzborImportXML = New DevExpress.XtraEditors.RadioGroup()
        Me.btnBrowseXML = New DevExpress.XtraEditors.SimpleButton()
        Me.txtImportXML = New DevExpress.XtraEditors.TextEdit()
        Me.lblimportXML = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimiImportXML = New DevExpress.XtraEditors.SimpleButton()
        Me.btnotkaziImportXML = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.GroupControlOsnovice = New DevExpress.XtraEditors.GroupControl()
        Me.rgOsnoviceVrste = New DevExpress.XtraEditors.RadioGroup()
        Me.btnSnimiOsnovice = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkaziOsnovice = New DevExpress.XtraEditors.SimpleButton()
        Me.ceIznosOsnovice = New DevExpress.XtraEditors.CalcEdit()
        Me.lblOsnoviceIznos = New DevExpress.XtraEditors.LabelControl()
        Me.lblOsnovice = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpOsnovice = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.scGlavni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scGlavni.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scGlavni.Panel1.SuspendLayout()
        CType(Me.scGlavni.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scGlavni.Panel2.SuspendLayout()
        Me.scGlavni.SuspendLayout()
        CType(Me.rgChecks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gcObracuni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVObracuni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm_Sta.SuspendLayout()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZAG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZAG.SuspendLayout()
        CType(Me.chkBezObustava.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSnimiSamoZaglavlje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cePLZ_SUME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_TURISTICKE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_DOBIT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_KOM_IZNOS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_KOM_IZNOS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_INVAL_IZNOS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_DJER_POSTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrstaIsplate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_POREZV_POSTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_POREZN_POSTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_POREZ_POSTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_NEZF_POSTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPLZ_DATUMISPLATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_NEZR_POSTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_PIOF_POSTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_ZDRR_POSTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_PIOR_POSTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_ZDRF_POSTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPLZ_GODINA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_LICNI_ODBITAK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_OSNOV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_FOND.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePLZ_DIO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgEntiteti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupPLZ_MJESEC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcKnjizenje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcKnjizenje.SuspendLayout()
        CType(Me.txtTrosakKomore2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaKomore2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakKomore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaKomore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakInvalidi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaInvalidi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakDJE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaDJE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakNEZR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakZDRR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakPIOR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakVODA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaVODA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakNEPOG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaNEPOG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakPOREZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaPOREZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakNEZF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaNEZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakZDRF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaZDR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakPIOF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaPIO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaOBUST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakNETO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaNETO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPoRadiku.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDodajRadnike, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDodajRadnike, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCDodavanjeRadnika, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCDodavanjeRadnika.SuspendLayout()
        CType(Me.GroupControlFinNalog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlFinNalog.SuspendLayout()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlNaknade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlNaknade.SuspendLayout()
        CType(Me.LookUpObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgNaknadeVrste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosNaknade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpNaknade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlDatumIsplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlDatumIsplate.SuspendLayout()
        CType(Me.deDatumIsplate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumIsplate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlImportXML, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlImportXML.SuspendLayout()
        CType(Me.rgIzborImportXML.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImportXML.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlOsnovice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlOsnovice.SuspendLayout()
        CType(Me.rgOsnoviceVrste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosOsnovice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpOsnovice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'scGlavni
        '
        Me.scGlavni.Location = New System.Drawing.Point(0, 0)
        Me.scGlavni.Name = "scGlavni"
        '
        'scGlavni.Panel1
        '
        Me.scGlavni.Panel1.Controls.Add(Me.rgChecks)
        Me.scGlavni.Panel1.Controls.Add(Me.PanelControl1)
        Me.scGlavni.Panel1.MinSize = 268
        Me.scGlavni.Panel1.Text = "Panel1"
        '
        'scGlavni.Panel2
        '
        Me.scGlavni.Panel2.Controls.Add(Me.comboOpcije)
        Me.scGlavni.Panel2.Controls.Add(Me.PictureEdit1)
        Me.scGlavni.Panel2.Controls.Add(Me.btnPrint)
        Me.scGlavni.Panel2.Controls.Add(Me.GCSta)
        Me.scGlavni.Panel2.Controls.Add(Me.btnIzmjeniStavku)
        Me.scGlavni.Panel2.Controls.Add(Me.btnIzlaz)
        Me.scGlavni.Panel2.Controls.Add(Me.btnNovoZaglavlje)
        Me.scGlavni.Panel2.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.scGlavni.Panel2.Text = "Panel2"
        Me.scGlavni.Size = New System.Drawing.Size(714, 479)
        Me.scGlavni.SplitterPosition = 268
        Me.scGlavni.TabIndex = 0
        Me.scGlavni.Text = "SplitContainerControl1"
        '
        'rgChecks
        '
        Me.rgChecks.EditValue = CType(0US, Short)
        Me.rgChecks.Location = New System.Drawing.Point(5, 6)
        Me.rgChecks.Name = "rgChecks"
        Me.rgChecks.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0US, Short), "neObradjeno"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1US, Short), "sVi")})
        Me.rgChecks.Size = New System.Drawing.Size(259, 23)
        Me.rgChecks.TabIndex = 18
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.gcObracuni)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 32)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(261, 444)
        Me.PanelControl1.TabIndex = 17
        '
        'gcObracuni
        '
        Me.gcObracuni.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcObracuni.Location = New System.Drawing.Point(0, 0)
        Me.gcObracuni.MainView = Me.GVObracuni
        Me.gcObracuni.Name = "gcObracuni"
        Me.gcObracuni.Size = New System.Drawing.Size(261, 444)
        Me.gcObracuni.TabIndex = 17
        Me.gcObracuni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVObracuni})
        '
        'GVObracuni
        '
        Me.GVObracuni.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPLZ_GODINA, Me.colPLZ_MJESEC, Me.colMJESEC, Me.colPLZ_DIO, Me.colPLZ_ENTITET, Me.colPLZ_IDzag, Me.colENTITET, Me.colPLZ_DATUMISPLATE})
        Me.GVObracuni.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVObracuni.GridControl = Me.gcObracuni
        Me.GVObracuni.IndicatorWidth = 30
        Me.GVObracuni.Name = "GVObracuni"
        Me.GVObracuni.OptionsBehavior.Editable = False
        Me.GVObracuni.OptionsBehavior.ReadOnly = True
        Me.GVObracuni.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVObracuni.OptionsLayout.StoreAllOptions = True
        Me.GVObracuni.OptionsLayout.StoreAppearance = True
        Me.GVObracuni.OptionsNavigation.UseTabKey = False
        Me.GVObracuni.OptionsView.ShowAutoFilterRow = True
        Me.GVObracuni.OptionsView.ShowGroupPanel = False
        Me.GVObracuni.OptionsView.ShowIndicator = False
        Me.GVObracuni.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPLZ_GODINA, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPLZ_MJESEC, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMJESEC, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colPLZ_GODINA
        '
        Me.colPLZ_GODINA.FieldName = "PLZ_GODINA"
        Me.colPLZ_GODINA.Name = "colPLZ_GODINA"
        Me.colPLZ_GODINA.OptionsColumn.AllowEdit = False
        Me.colPLZ_GODINA.OptionsColumn.AllowFocus = False
        Me.colPLZ_GODINA.OptionsColumn.AllowMove = False
        Me.colPLZ_GODINA.OptionsColumn.AllowShowHide = False
        Me.colPLZ_GODINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colPLZ_GODINA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colPLZ_GODINA.Visible = True
        Me.colPLZ_GODINA.VisibleIndex = 0
        '
        'colPLZ_MJESEC
        '
        Me.colPLZ_MJESEC.FieldName = "PLZ_MJESEC"
        Me.colPLZ_MJESEC.Name = "colPLZ_MJESEC"
        Me.colPLZ_MJESEC.OptionsColumn.AllowEdit = False
        Me.colPLZ_MJESEC.OptionsColumn.AllowFocus = False
        Me.colPLZ_MJESEC.OptionsColumn.AllowMove = False
        Me.colPLZ_MJESEC.OptionsColumn.AllowShowHide = False
        Me.colPLZ_MJESEC.OptionsColumn.ShowInCustomizationForm = False
        Me.colPLZ_MJESEC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colPLZ_MJESEC.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colMJESEC
        '
        Me.colMJESEC.Caption = "MJESEC"
        Me.colMJESEC.FieldName = "MJESEC"
        Me.colMJESEC.Name = "colMJESEC"
        Me.colMJESEC.OptionsColumn.AllowEdit = False
        Me.colMJESEC.OptionsColumn.AllowFocus = False
        Me.colMJESEC.OptionsColumn.AllowMove = False
        Me.colMJESEC.OptionsColumn.AllowShowHide = False
        Me.colMJESEC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colMJESEC.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colMJESEC.Visible = True
        Me.colMJESEC.VisibleIndex = 1
        '
        'colPLZ_DIO
        '
        Me.colPLZ_DIO.AppearanceCell.Options.UseTextOptions = True
        Me.colPLZ_DIO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLZ_DIO.FieldName = "PLZ_DIO"
        Me.colPLZ_DIO.Name = "colPLZ_DIO"
        Me.colPLZ_DIO.OptionsColumn.AllowEdit = False
        Me.colPLZ_DIO.OptionsColumn.AllowFocus = False
        Me.colPLZ_DIO.OptionsColumn.AllowMove = False
        Me.colPLZ_DIO.OptionsColumn.AllowShowHide = False
        Me.colPLZ_DIO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colPLZ_DIO.Visible = True
        Me.colPLZ_DIO.VisibleIndex = 2
        '
        'colPLZ_ENTITET
        '
        Me.colPLZ_ENTITET.FieldName = "PLZ_ENTITET"
        Me.colPLZ_ENTITET.Name = "colPLZ_ENTITET"
        Me.colPLZ_ENTITET.OptionsColumn.AllowEdit = False
        Me.colPLZ_ENTITET.OptionsColumn.AllowFocus = False
        Me.colPLZ_ENTITET.OptionsColumn.ShowInCustomizationForm = False
        Me.colPLZ_ENTITET.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colPLZ_ENTITET.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colPLZ_IDzag
        '
        Me.colPLZ_IDzag.Caption = "ID"
        Me.colPLZ_IDzag.FieldName = "PLZ_ID"
        Me.colPLZ_IDzag.Name = "colPLZ_IDzag"
        Me.colPLZ_IDzag.OptionsColumn.AllowEdit = False
        Me.colPLZ_IDzag.OptionsColumn.AllowFocus = False
        '
        'colENTITET
        '
        Me.colENTITET.FieldName = "ENTITET"
        Me.colENTITET.Name = "colENTITET"
        Me.colENTITET.OptionsColumn.AllowEdit = False
        Me.colENTITET.OptionsColumn.AllowFocus = False
        Me.colENTITET.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colENTITET.Visible = True
        Me.colENTITET.VisibleIndex = 3
        '
        'colPLZ_DATUMISPLATE
        '
        Me.colPLZ_DATUMISPLATE.AppearanceCell.Options.UseTextOptions = True
        Me.colPLZ_DATUMISPLATE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLZ_DATUMISPLATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLZ_DATUMISPLATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLZ_DATUMISPLATE.DisplayFormat.FormatString = "d"
        Me.colPLZ_DATUMISPLATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colPLZ_DATUMISPLATE.FieldName = "PLZ_DATUMISPLATE"
        Me.colPLZ_DATUMISPLATE.Name = "colPLZ_DATUMISPLATE"
        Me.colPLZ_DATUMISPLATE.OptionsColumn.AllowEdit = False
        Me.colPLZ_DATUMISPLATE.OptionsColumn.AllowFocus = False
        Me.colPLZ_DATUMISPLATE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPLZ_DATUMISPLATE.Visible = True
        Me.colPLZ_DATUMISPLATE.VisibleIndex = 4
        '
        'comboOpcije
        '
        Me.comboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOpcije.EnterMoveNextControl = True
        Me.comboOpcije.Location = New System.Drawing.Point(417, 82)
        Me.comboOpcije.Name = "comboOpcije"
        Me.comboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.comboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.comboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.comboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.comboOpcije.Properties.DropDownRows = 23
        Me.comboOpcije.Properties.SmallImages = Me.imgList
        Me.comboOpcije.Size = New System.Drawing.Size(20, 18)
        Me.comboOpcije.TabIndex = 22
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "arrow_left_16.png")
        Me.imgList.Images.SetKeyName(1, "arrow_right_16.png")
        Me.imgList.Images.SetKeyName(2, "autofit_16.png")
        Me.imgList.Images.SetKeyName(3, "floppy_16.png")
        Me.imgList.Images.SetKeyName(4, "restore_16.png")
        Me.imgList.Images.SetKeyName(5, "xml_16.png")
        Me.imgList.Images.SetKeyName(6, "join_16.png")
        Me.imgList.Images.SetKeyName(7, "Spica_16.png")
        Me.imgList.Images.SetKeyName(8, "tring_16.png")
        Me.imgList.Images.SetKeyName(9, "Valtatra_16.png")
        Me.imgList.Images.SetKeyName(10, "excel_16.jpg")
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(383, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 20
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(353, 404)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(95, 32)
        Me.btnPrint.TabIndex = 19
        Me.btnPrint.Text = "btnPrint"
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.ContextMenuStrip = Me.cm_Sta
        Me.GCSta.Location = New System.Drawing.Point(5, 3)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(342, 472)
        Me.GCSta.TabIndex = 2
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'cm_Sta
        '
        Me.cm_Sta.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cm_Sta.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_email, Me.cm_print})
        Me.cm_Sta.Name = "cm_Sta"
        Me.cm_Sta.Size = New System.Drawing.Size(130, 56)
        '
        'cm_email
        '
        Me.cm_email.Image = CType(resources.GetObject("cm_email.Image"), System.Drawing.Image)
        Me.cm_email.Name = "cm_email"
        Me.cm_email.Size = New System.Drawing.Size(129, 26)
        Me.cm_email.Text = "cm_email"
        '
        'cm_print
        '
        Me.cm_print.Image = CType(resources.GetObject("cm_print.Image"), System.Drawing.Image)
        Me.cm_print.Name = "cm_print"
        Me.cm_print.Size = New System.Drawing.Size(129, 26)
        Me.cm_print.Text = "cm_print"
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPLS_ID, Me.colPLZ_ID, Me.colPLS_RADNIK, Me.colRADNIK, Me.colPLS_BENEFICIRANISTAZ, Me.colPLS_SATI, Me.colPLS_BRUTO, Me.colPLS_NETO, Me.colPLS_MR_IZNOS, Me.colPLS_PIOR_POSTO, Me.colPLS_PIOR_IZNOS, Me.colPLS_ZDRR_POSTO, Me.colPLS_ZDRR_IZNOS, Me.colPLS_NEZR_POSTO, Me.colPLS_NEZR_IZNOS, Me.colPLS_POR_POSTO, Me.colPLS_POR_IZNOS, Me.colPLS_DJER_POSTO, Me.colPLS_DJER_IZNOS, Me.colPLS_OBUSTAVE, Me.colPLS_DODACI, Me.colPLS_CASH, Me.colPLS_LICNI_KOEF_ODBITKA, Me.colPLS_OPOREZIVI_DOHODAK, Me.colPLS_OSOBNI_ODBITAK, Me.colPLS_DATUM_VRIJEME, Me.colPLS_VRSTAISPLATE, Me.colPLS_DOPRINOSIR, Me.colPLS_KOEFPLATE, Me.colPLS_DODATNIKOEF, Me.colPLS_MR_GOD, Me.colPLS_MR_KOEF, Me.colPLS_PIO_DOD_IZNOS, Me.colJMBG, Me.colNETO_DODACI, Me.colOBRJED, Me.colG_GRADIME})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.IndicatorWidth = 30
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsBehavior.ReadOnly = True
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsSelection.MultiSelect = True
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colPLS_ID
        '
        Me.colPLS_ID.FieldName = "PLS_ID"
        Me.colPLS_ID.Name = "colPLS_ID"
        Me.colPLS_ID.OptionsColumn.AllowEdit = False
        Me.colPLS_ID.OptionsColumn.AllowFocus = False
        Me.colPLS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colPLZ_ID
        '
        Me.colPLZ_ID.FieldName = "PLZ_ID"
        Me.colPLZ_ID.Name = "colPLZ_ID"
        Me.colPLZ_ID.OptionsColumn.AllowEdit = False
        Me.colPLZ_ID.OptionsColumn.AllowFocus = False
        Me.colPLZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colPLS_RADNIK
        '
        Me.colPLS_RADNIK.FieldName = "PLS_RADNIK"
        Me.colPLS_RADNIK.Name = "colPLS_RADNIK"
        Me.colPLS_RADNIK.OptionsColumn.AllowEdit = False
        Me.colPLS_RADNIK.OptionsColumn.AllowFocus = False
        Me.colPLS_RADNIK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colRADNIK
        '
        Me.colRADNIK.FieldName = "RADNIK"
        Me.colRADNIK.Name = "colRADNIK"
        Me.colRADNIK.OptionsColumn.AllowEdit = False
        Me.colRADNIK.OptionsColumn.AllowFocus = False
        Me.colRADNIK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRADNIK.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.colRADNIK.Visible = True
        Me.colRADNIK.VisibleIndex = 0
        Me.colRADNIK.Width = 69
        '
        'colPLS_BENEFICIRANISTAZ
        '
        Me.colPLS_BENEFICIRANISTAZ.FieldName = "PLS_BENEFICIRANISTAZ"
        Me.colPLS_BENEFICIRANISTAZ.Name = "colPLS_BENEFICIRANISTAZ"
        Me.colPLS_BENEFICIRANISTAZ.OptionsColumn.AllowEdit = False
        Me.colPLS_BENEFICIRANISTAZ.OptionsColumn.AllowFocus = False
        Me.colPLS_BENEFICIRANISTAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colPLS_BENEFICIRANISTAZ.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colPLS_BENEFICIRANISTAZ.Width = 69
        '
        'colPLS_SATI
        '
        Me.colPLS_SATI.AppearanceCell.Options.UseTextOptions = True
        Me.colPLS_SATI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_SATI.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_SATI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_SATI.DisplayFormat.FormatString = "n2"
        Me.colPLS_SATI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_SATI.FieldName = "PLS_SATI"
        Me.colPLS_SATI.Name = "colPLS_SATI"
        Me.colPLS_SATI.OptionsColumn.AllowEdit = False
        Me.colPLS_SATI.OptionsColumn.AllowFocus = False
        Me.colPLS_SATI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colPLS_SATI.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_SATI", "{0:n2}", 0D)})
        Me.colPLS_SATI.Visible = True
        Me.colPLS_SATI.VisibleIndex = 1
        '
        'colPLS_BRUTO
        '
        Me.colPLS_BRUTO.AppearanceCell.Options.UseTextOptions = True
        Me.colPLS_BRUTO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_BRUTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_BRUTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_BRUTO.DisplayFormat.FormatString = "n2"
        Me.colPLS_BRUTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_BRUTO.FieldName = "PLS_BRUTO"
        Me.colPLS_BRUTO.Name = "colPLS_BRUTO"
        Me.colPLS_BRUTO.OptionsColumn.AllowEdit = False
        Me.colPLS_BRUTO.OptionsColumn.AllowFocus = False
        Me.colPLS_BRUTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colPLS_BRUTO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_BRUTO", "{0:n2}", 0D)})
        Me.colPLS_BRUTO.Visible = True
        Me.colPLS_BRUTO.VisibleIndex = 2
        Me.colPLS_BRUTO.Width = 69
        '
        'colPLS_NETO
        '
        Me.colPLS_NETO.AppearanceCell.Options.UseTextOptions = True
        Me.colPLS_NETO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_NETO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_NETO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_NETO.DisplayFormat.FormatString = "n2"
        Me.colPLS_NETO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_NETO.FieldName = "PLS_NETO"
        Me.colPLS_NETO.Name = "colPLS_NETO"
        Me.colPLS_NETO.OptionsColumn.AllowEdit = False
        Me.colPLS_NETO.OptionsColumn.AllowFocus = False
        Me.colPLS_NETO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colPLS_NETO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_NETO", "{0:n2}", 0D)})
        Me.colPLS_NETO.Visible = True
        Me.colPLS_NETO.VisibleIndex = 3
        Me.colPLS_NETO.Width = 69
        '
        'colPLS_MR_IZNOS
        '
        Me.colPLS_MR_IZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.colPLS_MR_IZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_MR_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_MR_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_MR_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colPLS_MR_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_MR_IZNOS.FieldName = "PLS_MR_IZNOS"
        Me.colPLS_MR_IZNOS.Name = "colPLS_MR_IZNOS"
        Me.colPLS_MR_IZNOS.OptionsColumn.AllowEdit = False
        Me.colPLS_MR_IZNOS.OptionsColumn.AllowFocus = False
        Me.colPLS_MR_IZNOS.OptionsColumn.ShowInCustomizationForm = False
        Me.colPLS_MR_IZNOS.OptionsColumn.ShowInExpressionEditor = False
        Me.colPLS_MR_IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colPLS_MR_IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_MR_IZNOS", "{0:n2}")})
        '
        'colPLS_PIOR_POSTO
        '
        Me.colPLS_PIOR_POSTO.AppearanceCell.Options.UseTextOptions = True
        Me.colPLS_PIOR_POSTO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_PIOR_POSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_PIOR_POSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_PIOR_POSTO.DisplayFormat.FormatString = "n2"
        Me.colPLS_PIOR_POSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_PIOR_POSTO.FieldName = "PLS_PIOR_POSTO"
        Me.colPLS_PIOR_POSTO.Name = "colPLS_PIOR_POSTO"
        Me.colPLS_PIOR_POSTO.OptionsColumn.AllowEdit = False
        Me.colPLS_PIOR_POSTO.OptionsColumn.AllowFocus = False
        Me.colPLS_PIOR_POSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colPLS_PIOR_IZNOS
        '
        Me.colPLS_PIOR_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_PIOR_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_PIOR_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colPLS_PIOR_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_PIOR_IZNOS.FieldName = "PLS_PIOR_IZNOS"
        Me.colPLS_PIOR_IZNOS.Name = "colPLS_PIOR_IZNOS"
        Me.colPLS_PIOR_IZNOS.OptionsColumn.AllowEdit = False
        Me.colPLS_PIOR_IZNOS.OptionsColumn.AllowFocus = False
        Me.colPLS_PIOR_IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colPLS_PIOR_IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_PIOR_IZNOS", "{0:n2}")})
        '
        'colPLS_ZDRR_POSTO
        '
        Me.colPLS_ZDRR_POSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_ZDRR_POSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_ZDRR_POSTO.DisplayFormat.FormatString = "n2"
        Me.colPLS_ZDRR_POSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_ZDRR_POSTO.FieldName = "PLS_ZDRR_POSTO"
        Me.colPLS_ZDRR_POSTO.Name = "colPLS_ZDRR_POSTO"
        Me.colPLS_ZDRR_POSTO.OptionsColumn.AllowEdit = False
        Me.colPLS_ZDRR_POSTO.OptionsColumn.AllowFocus = False
        Me.colPLS_ZDRR_POSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colPLS_ZDRR_IZNOS
        '
        Me.colPLS_ZDRR_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_ZDRR_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_ZDRR_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colPLS_ZDRR_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_ZDRR_IZNOS.FieldName = "PLS_ZDRR_IZNOS"
        Me.colPLS_ZDRR_IZNOS.Name = "colPLS_ZDRR_IZNOS"
        Me.colPLS_ZDRR_IZNOS.OptionsColumn.AllowEdit = False
        Me.colPLS_ZDRR_IZNOS.OptionsColumn.AllowFocus = False
        Me.colPLS_ZDRR_IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colPLS_ZDRR_IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_ZDRR_IZNOS", "{0:n2}")})
        '
        'colPLS_NEZR_POSTO
        '
        Me.colPLS_NEZR_POSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_NEZR_POSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_NEZR_POSTO.DisplayFormat.FormatString = "n2"
        Me.colPLS_NEZR_POSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_NEZR_POSTO.FieldName = "PLS_NEZR_POSTO"
        Me.colPLS_NEZR_POSTO.Name = "colPLS_NEZR_POSTO"
        Me.colPLS_NEZR_POSTO.OptionsColumn.AllowEdit = False
        Me.colPLS_NEZR_POSTO.OptionsColumn.AllowFocus = False
        Me.colPLS_NEZR_POSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colPLS_NEZR_IZNOS
        '
        Me.colPLS_NEZR_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_NEZR_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_NEZR_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colPLS_NEZR_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_NEZR_IZNOS.FieldName = "PLS_NEZR_IZNOS"
        Me.colPLS_NEZR_IZNOS.Name = "colPLS_NEZR_IZNOS"
        Me.colPLS_NEZR_IZNOS.OptionsColumn.AllowEdit = False
        Me.colPLS_NEZR_IZNOS.OptionsColumn.AllowFocus = False
        Me.colPLS_NEZR_IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colPLS_NEZR_IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_NEZR_IZNOS", "{0:n2}")})
        '
        'colPLS_POR_POSTO
        '
        Me.colPLS_POR_POSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_POR_POSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_POR_POSTO.DisplayFormat.FormatString = "n2"
        Me.colPLS_POR_POSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_POR_POSTO.FieldName = "PLS_POR_POSTO"
        Me.colPLS_POR_POSTO.Name = "colPLS_POR_POSTO"
        Me.colPLS_POR_POSTO.OptionsColumn.AllowEdit = False
        Me.colPLS_POR_POSTO.OptionsColumn.AllowFocus = False
        Me.colPLS_POR_POSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colPLS_POR_IZNOS
        '
        Me.colPLS_POR_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_POR_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub


End Class
