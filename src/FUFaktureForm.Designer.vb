Partial Class FUFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FUFaktureForm))
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupZaglavlja = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnNovaFakturaIzPomocnih = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnSnimiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDefaultIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisPredracuni = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisiKreiranjeStornoFakture = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKopiranjeDokumenta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiStaZatvori = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPopis = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisiFakturaIzPomocnih = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKopiranjeViseDokumenata = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportIPI = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZbirnoPrintanje = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZbirniPrintanjeAvansne = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportFaktureXML = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKopriranjePredracuna = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnSnimiSta = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupSnimiSta = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_view = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_newTemp = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_SerBr = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_kopiranje = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_PreuzmiNC = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_autoFakture = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_KreirajStornoDok = New System.Windows.Forms.ToolStripMenuItem()
        Me.Cm_NovaFakturaizPredrn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Email = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_EmailCC = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.colKonto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKUPACID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKUPAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJEDID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVALUTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPODVD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colknjizeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSCHID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOTAC_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_UPOZORENJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_MJESEC_PUMPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_GODINA_PISTOLJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_SIFRAOSIGURANJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_POS_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlDole = New DevExpress.XtraEditors.PanelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.lblOznaka = New DevExpress.XtraEditors.LabelControl()
        Me.txtOznaka = New DevExpress.XtraEditors.TextEdit()
        Me.ceStatVrijednostIzvoza = New DevExpress.XtraEditors.CalcEdit()
        Me.lblStatVrijednostIzvoza = New DevExpress.XtraEditors.LabelControl()
        Me.GCCijene = New DevExpress.XtraEditors.GroupControl()
        Me.rgVrstaCijena = New DevExpress.XtraEditors.RadioGroup()
        Me.LookUpValuta = New DevExpress.XtraEditors.LookUpEdit()
        Me.ComboVrstaFakture = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtBF = New DevExpress.XtraEditors.TextEdit()
        Me.lblBF = New DevExpress.XtraEditors.LabelControl()
        Me.GCNacinPlacanja = New DevExpress.XtraGrid.GridControl()
        Me.GVNacinPlacanja = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNP_RMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepNacinPlacanja = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colNP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_UPLATA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepIznosUplate = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtBFStornoDokumenta = New DevExpress.XtraEditors.TextEdit()
        Me.lblBFStornoDokumenta = New DevExpress.XtraEditors.LabelControl()
        Me.lblValuta = New DevExpress.XtraEditors.LabelControl()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.deDPO = New DevExpress.XtraEditors.DateEdit()
        Me.txtDpoDani = New DevExpress.XtraEditors.TextEdit()
        Me.lblDPO = New DevExpress.XtraEditors.LabelControl()
        Me.lblVrstaFakture = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKontoPar = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontoPar = New DevExpress.XtraEditors.TextEdit()
        Me.lblKontoPar = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKupac = New DevExpress.XtraEditors.LabelControl()
        Me.txtKupac = New DevExpress.XtraEditors.TextEdit()
        Me.lblKupac = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblPoslovnePolitike = New DevExpress.XtraEditors.LabelControl()
        Me.lblUpozorenje = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlSta = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutStavki = New DevExpress.XtraLayout.LayoutControl()
        Me.LookUpTarifa = New DevExpress.XtraEditors.LookUpEdit()
        Me.ceIznosBez = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMPCPopust = New DevExpress.XtraEditors.CalcEdit()
        Me.ceVPCPopust = New DevExpress.XtraEditors.CalcEdit()
        Me.txtDodatniOpis = New DevExpress.XtraEditors.MemoEdit()
        Me.ceIznos = New DevExpress.XtraEditors.CalcEdit()
        Me.cePopust = New DevExpress.XtraEditors.CalcEdit()
        Me.cePopustPos = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMPC = New DevExpress.XtraEditors.CalcEdit()
        Me.txtPorez = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorezPos = New DevExpress.XtraEditors.TextEdit()
        Me.GCZadnjaFaktura = New DevExpress.XtraEditors.GroupControl()
        Me.lblInfoFaktura = New DevExpress.XtraEditors.LabelControl()
        Me.GCUkupno = New DevExpress.XtraEditors.GroupControl()
        Me.lblUkupnoFaktura = New DevExpress.XtraEditors.LabelControl()
        Me.ceVPC = New DevExpress.XtraEditors.CalcEdit()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblSifra = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKolicina = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCijenaBezPDVa = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUkupno = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblZadnjaFaktura = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPorez2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPorez3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCijenaSaPDV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPopustPos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPopustIznos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblIznos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDodatniOpis = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lblCijenaBezPDVaPopust = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCijnenaSaPDVPopust = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblIznosBez = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lblTarifa = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.GCSta2 = New DevExpress.XtraGrid.GridControl()
        Me.GVSta2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSTAID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSIFRA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKATBR2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJM2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGRUPA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_STATUS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKOLICINA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMARZA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCIJENABEZ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCIJENASA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOPUSTPOS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOPUST2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOREZ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZNOSBEZ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZNOSSA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_POS_PLUKASE2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel1.SuspendLayout()
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel2.SuspendLayout()
        Me.SCC.SuspendLayout()
        CType(Me.PopupZaglavlja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupSnimiSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDole.SuspendLayout()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStatVrijednostIzvoza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCCijene, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCCijene.SuspendLayout()
        CType(Me.rgVrstaCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpValuta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboVrstaFakture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCNacinPlacanja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVNacinPlacanja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepNacinPlacanja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepIznosUplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBFStornoDokumenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDpoDani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoPar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.SuspendLayout()
        CType(Me.LayoutStavki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutStavki.SuspendLayout()
        CType(Me.LookUpTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosBez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPCPopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVPCPopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDodatniOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZadnjaFaktura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCZadnjaFaktura.SuspendLayout()
        CType(Me.GCUkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCUkupno.SuspendLayout()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKolicina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCijenaBezPDVa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZadnjaFaktura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPorez2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPorez3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCijenaSaPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPopustPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPopustIznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDodatniOpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCijenaBezPDVaPopust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCijnenaSaPDVPopust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIznosBez, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTarifa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SCC
        '
        Me.SCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SCC.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(0, 0)
        Me.SCC.Margin = New System.Windows.Forms.Padding(1)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.btnKnjizi)
        Me.SCC.Panel1.Controls.Add(Me.btnNovoZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.btnPrint)
        Me.SCC.Panel1.Controls.Add(Me.GroupControl2)
        Me.SCC.Panel1.Controls.Add(Me.btnServisi)
        Me.SCC.Panel1.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.GCZag)
        Me.SCC.Panel1.MinSize = 200
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.GCSta)
        Me.SCC.Panel2.Controls.Add(Me.pnlDole)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.ScrollBarSmallChange = 3
        Me.SCC.Size = New System.Drawing.Size(876, 523)
        Me.SCC.SplitterPosition = 306
        Me.SCC.TabIndex = 13
        Me.SCC.Text = "SplitContainerControl1"
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Location = New System.Drawing.Point(414, 10)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(103, 32)
        Me.btnKnjizi.TabIndex = 13
        Me.btnKnjizi.Text = "btnKnjizi"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.DropDownControl = Me.PopupZaglavlja
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(650, 10)
        Me.btnNovoZaglavlje.MenuManager = Me.BarManager1
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.BarManager1.SetPopupContextMenu(Me.btnNovoZaglavlje, Me.PopupZaglavlja)
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 13
        Me.btnNovoZaglavlje.Text = "novo zaglavlje"
        '
        'PopupZaglavlja
        '
        Me.PopupZaglavlja.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNovaFakturaIzPomocnih)})
        Me.PopupZaglavlja.Manager = Me.BarManager1
        Me.PopupZaglavlja.Name = "PopupZaglavlja"
        '
        'btnNovaFakturaIzPomocnih
        '
        Me.btnNovaFakturaIzPomocnih.Caption = "btnNovaFakturaIzPomocnih"
        Me.btnNovaFakturaIzPomocnih.Id = 0
        Me.btnNovaFakturaIzPomocnih.Name = "btnNovaFakturaIzPomocnih"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnNovaFakturaIzPomocnih, Me.btnSnimiIzgled, Me.btnDefaultIzgled, Me.btnServisPredracuni, Me.btnServisiKreiranjeStornoFakture, Me.btnKopiranjeDokumenta, Me.btnSnimiStaZatvori, Me.btnPopis, Me.btnServisiFakturaIzPomocnih, Me.btnKopiranjeViseDokumenata, Me.btnImportIPI, Me.btnZbirnoPrintanje, Me.btnZbirniPrintanjeAvansne, Me.btnImportFaktureXML, Me.btnKopriranjePredracuna})
        Me.BarManager1.MaxItemId = 15
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(921, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 613)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(921, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 613)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(921, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 613)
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
        'btnServisPredracuni
        '
        Me.btnServisPredracuni.Caption = "btnServisPredracuni"
        Me.btnServisPredracuni.Id = 3
        Me.btnServisPredracuni.ImageOptions.Image = CType(resources.GetObject("btnServisPredracuni.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisPredracuni.Name = "btnServisPredracuni"
        '
        'btnServisiKreiranjeStornoFakture
        '
        Me.btnServisiKreiranjeStornoFakture.Caption = "btnServisiKreiranjeStornoFakture"
        Me.btnServisiKreiranjeStornoFakture.Id = 4
        Me.btnServisiKreiranjeStornoFakture.ImageOptions.Image = CType(resources.GetObject("btnServisiKreiranjeStornoFakture.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisiKreiranjeStornoFakture.Name = "btnServisiKreiranjeStornoFakture"
        '
        'btnKopiranjeDokumenta
        '
        Me.btnKopiranjeDokumenta.Caption = "btnKopiranjeDokumenta"
        Me.btnKopiranjeDokumenta.Id = 5
        Me.btnKopiranjeDokumenta.ImageOptions.Image = CType(resources.GetObject("btnKopiranjeDokumenta.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKopiranjeDokumenta.Name = "btnKopiranjeDokumenta"
        '
        'btnSnimiStaZatvori
        '
        Me.btnSnimiStaZatvori.Caption = "btnSnimiStaZatvori"
        Me.btnSnimiStaZatvori.Id = 6
        Me.btnSnimiStaZatvori.Name = "btnSnimiStaZatvori"
        '
        'btnPopis
        '
        Me.btnPopis.Caption = "btnPopis"
        Me.btnPopis.Id = 7
        Me.btnPopis.Name = "btnPopis"
        '
        'btnServisiFakturaIzPomocnih
        '
        Me.btnServisiFakturaIzPomocnih.Caption = "btnServisiFakturaIzPomocnih"
        Me.btnServisiFakturaIzPomocnih.Id = 8
        Me.btnServisiFakturaIzPomocnih.ImageOptions.Image = CType(resources.GetObject("btnServisiFakturaIzPomocnih.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisiFakturaIzPomocnih.Name = "btnServisiFakturaIzPomocnih"
        '
        'btnKopiranjeViseDokumenata
        '
        Me.btnKopiranjeViseDokumenata.Caption = "btnKopiranjeViseDokumenata"
        Me.btnKopiranjeViseDokumenata.Id = 9
        Me.btnKopiranjeViseDokumenata.ImageOptions.Image = CType(resources.GetObject("btnKopiranjeViseDokumenata.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKopiranjeViseDokumenata.Name = "btnKopiranjeViseDokumenata"
        '
        'btnImportIPI
        '
        Me.btnImportIPI.Caption = "Import IPI ..."
        Me.btnImportIPI.Id = 10
        Me.btnImportIPI.ImageOptions.Image = CType(resources.GetObject("btnImportIPI.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportIPI.Name = "btnImportIPI"
        '
        'btnZbirnoPrintanje
        '
        Me.btnZbirnoPrintanje.Caption = "btnZbirnoPrintanje"
        Me.btnZbirnoPrintanje.Id = 11
        Me.btnZbirnoPrintanje.Name = "btnZbirnoPrintanje"
        '
        'btnZbirniPrintanjeAvansne
        '
        Me.btnZbirniPrintanjeAvansne.Caption = "btnZbirniPrintanjeAvansne"
        Me.btnZbirniPrintanjeAvansne.Id = 12
        Me.btnZbirniPrintanjeAvansne.Name = "btnZbirniPrintanjeAvansne"
        '
        'btnImportFaktureXML
        '
        Me.btnImportFaktureXML.Caption = "btnImportFaktureXML"
        Me.btnImportFaktureXML.Id = 13
        Me.btnImportFaktureXML.ImageOptions.Image = CType(resources.GetObject("btnImportFaktureXML.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportFaktureXML.Name = "btnImportFaktureXML"
        '
        'btnKopriranjePredracuna
        '
        Me.btnKopriranjePredracuna.Caption = "btnKopriranjePredracuna"
        Me.btnKopriranjePredracuna.Id = 14
        Me.btnKopriranjePredracuna.ImageOptions.Image = CType(resources.GetObject("btnKopriranjePredracuna.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKopriranjePredracuna.Name = "btnKopriranjePredracuna"
        '
        'btnServisi
        '
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(305, 10)
        Me.btnServisi.MenuManager = Me.BarManager1
        Me.btnServisi.Name = "btnServisi"
        Me.BarManager1.SetPopupContextMenu(Me.btnServisi, Me.PopupServisi)
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 11
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDefaultIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisiKreiranjeStornoFakture, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKopiranjeDokumenta), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKopiranjeViseDokumenata), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKopriranjePredracuna), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisPredracuni), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisiFakturaIzPomocnih), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportIPI, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportFaktureXML)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.DropDownControl = Me.PopupSnimiSta
        Me.btnSnimiSta.Location = New System.Drawing.Point(674, 564)
        Me.btnSnimiSta.MenuManager = Me.BarManager1
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.BarManager1.SetPopupContextMenu(Me.btnSnimiSta, Me.PopupSnimiSta)
        Me.btnSnimiSta.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiSta.TabIndex = 59
        Me.btnSnimiSta.Text = "snimista"
        '
        'PopupSnimiSta
        '
        Me.PopupSnimiSta.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiStaZatvori)})
        Me.PopupSnimiSta.Manager = Me.BarManager1
        Me.PopupSnimiSta.Name = "PopupSnimiSta"
        '
        'btnPrint
        '
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(196, 10)
        Me.btnPrint.MenuManager = Me.BarManager1
        Me.btnPrint.Name = "btnPrint"
        Me.BarManager1.SetPopupContextMenu(Me.btnPrint, Me.PopupPrint)
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPopis), New DevExpress.XtraBars.LinkPersistInfo(Me.btnZbirnoPrintanje), New DevExpress.XtraBars.LinkPersistInfo(Me.btnZbirniPrintanjeAvansne)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboGodina)
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(190, 54)
        Me.GroupControl2.TabIndex = 12
        Me.GroupControl2.Text = "GroupControl2"
        '
        'cboGodina
        '
        Me.cboGodina.Location = New System.Drawing.Point(5, 24)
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
        Me.cboGodina.TabIndex = 1
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(759, 10)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 9
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZag.ContextMenuStrip = Me.cm
        Me.GCZag.Location = New System.Drawing.Point(0, 54)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(872, 253)
        Me.GCZag.TabIndex = 2
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripSeparator1, Me.cm_new, Me.cm_newTemp, Me.cm_brisi, Me.ToolStripSeparator2, Me.cm_SerBr, Me.cm_kopiranje, Me.cm_PreuzmiNC, Me.cm_autoFakture, Me.cm_KreirajStornoDok, Me.Cm_NovaFakturaizPredrn, Me.ToolStripMenuItem1, Me.cm_Email, Me.cm_EmailCC})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(210, 286)
        '
        'cm_view
        '
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(209, 22)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(206, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(209, 22)
        Me.cm_new.Text = "cm_new"
        '
        'cm_newTemp
        '
        Me.cm_newTemp.Image = CType(resources.GetObject("cm_newTemp.Image"), System.Drawing.Image)
        Me.cm_newTemp.Name = "cm_newTemp"
        Me.cm_newTemp.Size = New System.Drawing.Size(209, 22)
        Me.cm_newTemp.Text = "cm_newTemp"
        '
        'cm_brisi
        '
        Me.cm_brisi.Image = CType(resources.GetObject("cm_brisi.Image"), System.Drawing.Image)
        Me.cm_brisi.Name = "cm_brisi"
        Me.cm_brisi.Size = New System.Drawing.Size(209, 22)
        Me.cm_brisi.Text = "cm_brisi"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(206, 6)
        '
        'cm_SerBr
        '
        Me.cm_SerBr.Enabled = False
        Me.cm_SerBr.Name = "cm_SerBr"
        Me.cm_SerBr.Size = New System.Drawing.Size(209, 22)
        Me.cm_SerBr.Text = "cm_SerBr"
        '
        'cm_kopiranje
        '
        Me.cm_kopiranje.Image = CType(resources.GetObject("cm_kopiranje.Image"), System.Drawing.Image)
        Me.cm_kopiranje.Name = "cm_kopiranje"
        Me.cm_kopiranje.Size = New System.Drawing.Size(209, 22)
        Me.cm_kopiranje.Text = "cm_Kopiranje"
        '
        'cm_PreuzmiNC
        '
        Me.cm_PreuzmiNC.Enabled = False
        Me.cm_PreuzmiNC.Name = "cm_PreuzmiNC"
        Me.cm_PreuzmiNC.Size = New System.Drawing.Size(209, 22)
        Me.cm_PreuzmiNC.Text = "cm_PreuzmiNC"
        '
        'cm_autoFakture
        '
        Me.cm_autoFakture.Image = CType(resources.GetObject("cm_autoFakture.Image"), System.Drawing.Image)
        Me.cm_autoFakture.Name = "cm_autoFakture"
        Me.cm_autoFakture.Size = New System.Drawing.Size(209, 22)
        Me.cm_autoFakture.Text = "cm_AutoFakture"
        '
        'cm_KreirajStornoDok
        '
        Me.cm_KreirajStornoDok.Name = "cm_KreirajStornoDok"
        Me.cm_KreirajStornoDok.Size = New System.Drawing.Size(209, 22)
        Me.cm_KreirajStornoDok.Text = "cm_KreirajStornoDok"
        '
        'Cm_NovaFakturaizPredrn
        '
        Me.Cm_NovaFakturaizPredrn.Image = CType(resources.GetObject("Cm_NovaFakturaizPredrn.Image"), System.Drawing.Image)
        Me.Cm_NovaFakturaizPredrn.Name = "Cm_NovaFakturaizPredrn"
        Me.Cm_NovaFakturaizPredrn.Size = New System.Drawing.Size(209, 22)
        Me.Cm_NovaFakturaizPredrn.Text = "cm_NovaFakturaIzPredRn"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(206, 6)
        '
        'cm_Email
        '
        Me.cm_Email.Image = CType(resources.GetObject("cm_Email.Image"), System.Drawing.Image)
        Me.cm_Email.Name = "cm_Email"
        Me.cm_Email.Size = New System.Drawing.Size(209, 22)
        Me.cm_Email.Text = "cm_Email"
        '
        'cm_EmailCC
        '
        Me.cm_EmailCC.Image = CType(resources.GetObject("cm_EmailCC.Image"), System.Drawing.Image)
        Me.cm_EmailCC.Name = "cm_EmailCC"
        Me.cm_EmailCC.Size = New System.Drawing.Size(209, 22)
        Me.cm_EmailCC.Text = "cm_EmailCC"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.col_DOCFLAG, Me.colKonto, Me.colDOK, Me.colDATDOK, Me.colKUPACID, Me.colKUPAC, Me.colOBRJEDID, Me.colOBRJED, Me.colDPO, Me.colVALUTA, Me.colBF, Me.colRF, Me.colKASA, Me.colVD, Me.colPODVD, Me.colknjizeno, Me.colRMZ_DDC, Me.colVN, Me.colNALOG, Me.colDATNALOG, Me.colSCHID, Me.colOTAC_ID, Me.colP_UPOZORENJE, Me.colRMZ_ISPORUKA_STATUS, Me.colRMZ_MJESEC_PUMPA, Me.colRMZ_GODINA_PISTOLJ, Me.colRMZ_POS_SIFRAOSIGURANJA, Me.colMPV})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsBehavior.Editable = False
        Me.GVZag.OptionsBehavior.ReadOnly = True
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowFooter = True
        Me.GVZag.OptionsView.ShowGroupPanel = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDATDOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDOK, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "RMZ_ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        '
        'col_DOCFLAG
        '
        Me.col_DOCFLAG.Caption = "doc flag"
        Me.col_DOCFLAG.ColumnEdit = Me.Rep_ImageCombo
        Me.col_DOCFLAG.FieldName = "DOCFLAG"
        Me.col_DOCFLAG.Name = "col_DOCFLAG"
        Me.col_DOCFLAG.OptionsColumn.AllowEdit = False
        Me.col_DOCFLAG.OptionsColumn.AllowFocus = False
        Me.col_DOCFLAG.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_DOCFLAG.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_DOCFLAG.OptionsColumn.AllowMove = False
        Me.col_DOCFLAG.OptionsColumn.AllowSize = False
        Me.col_DOCFLAG.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_DOCFLAG.OptionsColumn.FixedWidth = True
        Me.col_DOCFLAG.OptionsColumn.ShowCaption = False
        Me.col_DOCFLAG.OptionsColumn.ShowInCustomizationForm = False
        Me.col_DOCFLAG.OptionsFilter.AllowAutoFilter = False
        Me.col_DOCFLAG.OptionsFilter.AllowFilter = False
        Me.col_DOCFLAG.Visible = True
        Me.col_DOCFLAG.VisibleIndex = 0
        Me.col_DOCFLAG.Width = 26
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
        'colKonto
        '
        Me.colKonto.FieldName = "RMZ_SKLADISTE"
        Me.colKonto.MinWidth = 75
        Me.colKonto.Name = "colKonto"
        Me.colKonto.OptionsColumn.AllowEdit = False
        Me.colKonto.OptionsColumn.AllowFocus = False
        Me.colKonto.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colKonto.Width = 86
        '
        'colDOK
        '
        Me.colDOK.Caption = "DOK"
        Me.colDOK.FieldName = "RMZ_DOK"
        Me.colDOK.Name = "colDOK"
        Me.colDOK.OptionsColumn.AllowEdit = False
        Me.colDOK.OptionsColumn.AllowFocus = False
        Me.colDOK.OptionsColumn.FixedWidth = True
        Me.colDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colDOK.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_DOK", "{0}")})
        Me.colDOK.Visible = True
        Me.colDOK.VisibleIndex = 1
        Me.colDOK.Width = 100
        '
        'colDATDOK
        '
        Me.colDATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colDATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colDATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDATDOK.Caption = "DATDOK"
        Me.colDATDOK.DisplayFormat.FormatString = "d"
        Me.colDATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATDOK.FieldName = "RMZ_DATDOK"
        Me.colDATDOK.Name = "colDATDOK"
        Me.colDATDOK.OptionsColumn.AllowEdit = False
        Me.colDATDOK.OptionsColumn.AllowFocus = False
        Me.colDATDOK.OptionsColumn.FixedWidth = True
        Me.colDATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colDATDOK.Visible = True
        Me.colDATDOK.VisibleIndex = 2
        '
        'colKUPACID
        '
        Me.colKUPACID.Caption = "KUPACID"
        Me.colKUPACID.FieldName = "RMZ_PARTNER"
        Me.colKUPACID.Name = "colKUPACID"
        Me.colKUPACID.OptionsColumn.AllowEdit = False
        Me.colKUPACID.OptionsColumn.AllowFocus = False
        Me.colKUPACID.OptionsColumn.FixedWidth = True
        Me.colKUPACID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colKUPACID.Visible = True
        Me.colKUPACID.VisibleIndex = 3
        Me.colKUPACID.Width = 122
        '
        'colKUPAC
        '
        Me.colKUPAC.Caption = "KUPAC"
        Me.colKUPAC.FieldName = "PARTNERNAZIV"
        Me.colKUPAC.Name = "colKUPAC"
        Me.colKUPAC.OptionsColumn.AllowEdit = False
        Me.colKUPAC.OptionsColumn.AllowFocus = False
        Me.colKUPAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKUPAC.Visible = True
        Me.colKUPAC.VisibleIndex = 4
        Me.colKUPAC.Width = 305
        '
        'colOBRJEDID
        '
        Me.colOBRJEDID.Caption = "OBRJEDID"
        Me.colOBRJEDID.FieldName = "RMZ_OBRJED"
        Me.colOBRJEDID.Name = "colOBRJEDID"
        Me.colOBRJEDID.OptionsColumn.AllowEdit = False
        Me.colOBRJEDID.OptionsColumn.AllowFocus = False
        Me.colOBRJEDID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOBRJEDID.Visible = True
        Me.colOBRJEDID.VisibleIndex = 5
        Me.colOBRJEDID.Width = 155
        '
        'colOBRJED
        '
        Me.colOBRJED.Caption = "OBRJED"
        Me.colOBRJED.FieldName = "OBRJEDNAZIV"
        Me.colOBRJED.Name = "colOBRJED"
        Me.colOBRJED.OptionsColumn.AllowEdit = False
        Me.colOBRJED.OptionsColumn.AllowFocus = False
        Me.colOBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colDPO
        '
        Me.colDPO.AppearanceCell.Options.UseTextOptions = True
        Me.colDPO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDPO.AppearanceHeader.Options.UseTextOptions = True
        Me.colDPO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDPO.Caption = "DPO"
        Me.colDPO.FieldName = "RMZ_DPO"
        Me.colDPO.Name = "colDPO"
        Me.colDPO.OptionsColumn.AllowEdit = False
        Me.colDPO.OptionsColumn.AllowFocus = False
        Me.colDPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colVALUTA
        '
        Me.colVALUTA.Caption = "VALUTA"
        Me.colVALUTA.FieldName = "RMZ_VALUTA"
        Me.colVALUTA.Name = "colVALUTA"
        Me.colVALUTA.OptionsColumn.AllowEdit = False
        Me.colVALUTA.OptionsColumn.AllowFocus = False
        Me.colVALUTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colBF
        '
        Me.colBF.FieldName = "RMZ_BF"
        Me.colBF.Name = "colBF"
        Me.colBF.OptionsColumn.AllowEdit = False
        Me.colBF.OptionsColumn.AllowFocus = False
        Me.colBF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colBF.Visible = True
        Me.colBF.VisibleIndex = 6
        Me.colBF.Width = 72
        '
        'colRF
        '
        Me.colRF.FieldName = "RMZ_RF"
        Me.colRF.Name = "colRF"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
