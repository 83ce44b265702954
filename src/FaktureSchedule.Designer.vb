Partial Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaktureSchedule))
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTRACUNICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_POS_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ROK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_GARANCIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCUSTOMSUMMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_PROIZVID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRaspolozivostStavke = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_UNESENIBARKOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlDole = New DevExpress.XtraEditors.PanelControl()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.GCZag = New DevExpress.XtraGrid.GridControl()
        Me.cm_Zag = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_printListZag = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_karticaKupca = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_CRM = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_ArtikalInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_eMailKartica = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_eMailKartica2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJEDNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PRIMALAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PRIMALACOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VALUTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PodVD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_REAL_UGOVORID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_SIFRAOSIGURANJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_NACIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ISPORUKA_BESPLATNA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISPORUKA_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISPORUKA_NACIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VOZAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_AKTIVNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VRIJEME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POCETNI_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSALDO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKOEF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOSPJELO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKOEF_DOSPJELO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.cboSifra = New DevExpress.XtraEditors.LookUpEdit()
        Me.lbfSifra = New DevExpress.XtraEditors.LabelControl()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.TLV = New DevExpress.XtraTreeList.TreeList()
        Me.tlvSKL_ID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvSKL_NAZIV = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvVrstaPrava = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvParentID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.imageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.ceOmogucen = New DevExpress.XtraEditors.CheckEdit()
        Me.gcMjeseci = New DevExpress.XtraEditors.GroupControl()
        Me.ceBezKrajnjegDatuma = New DevExpress.XtraEditors.CheckEdit()
        Me.deKrajnjiDatum = New DevExpress.XtraEditors.DateEdit()
        Me.ceKrajnjiDatum = New DevExpress.XtraEditors.CheckEdit()
        Me.deDatumOd = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatumOd = New DevExpress.XtraEditors.LabelControl()
        Me.vrijemeIzvrsavanja = New DevExpress.XtraEditors.TimeEdit()
        Me.lblVrijeme = New DevExpress.XtraEditors.LabelControl()
        Me.DnevnoPonavljanje = New DevExpress.XtraScheduler.UI.DailyRecurrenceControl()
        Me.SedmicnoPonavljanje = New DevExpress.XtraScheduler.UI.WeeklyRecurrenceControl()
        Me.MjesecnoPonavljanje = New DevExpress.XtraScheduler.UI.MonthlyRecurrenceControl()
        Me.GCPonavljanje = New DevExpress.XtraEditors.GroupControl()
        Me.rgPonavljanje = New DevExpress.XtraEditors.RadioGroup()
        Me.blbSL2 = New DevExpress.XtraEditors.LabelControl()
        Me.GLETenderi = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUgovorDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.deDatumNarudzbe = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatNarudzbe = New DevExpress.XtraEditors.LabelControl()
        Me.txtNarudzba = New DevExpress.XtraEditors.TextEdit()
        Me.lblNarudzba = New DevExpress.XtraEditors.LabelControl()
        Me.lbnVozac = New DevExpress.XtraEditors.LabelControl()
        Me.txtVozac = New DevExpress.XtraEditors.TextEdit()
        Me.lblVozac = New DevExpress.XtraEditors.LabelControl()
        Me.lblOznaka = New DevExpress.XtraEditors.LabelControl()
        Me.txtOznaka = New DevExpress.XtraEditors.TextEdit()
        Me.gcIsporuke = New DevExpress.XtraEditors.GroupControl()
        Me.txtBrojIsporuke = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojIsporuke = New DevExpress.XtraEditors.LabelControl()
        Me.cboStatusIsporuke = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblStatusIsporuke = New DevExpress.XtraEditors.LabelControl()
        Me.ceBesplatnaIsporuka = New DevExpress.XtraEditors.CheckEdit()
        Me.cboNacinIsporuke = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblNacinIsporuke = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpValuta = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtPrimalacOpis = New DevExpress.XtraEditors.MemoEdit()
        Me.ComboVrstaFakture = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.ceStatVrijednostIzvoza = New DevExpress.XtraEditors.CalcEdit()
        Me.lblStatVrijednostIzvoza = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumOtpreme = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatumOtpreme = New DevExpress.XtraEditors.LabelControl()
        Me.txtOtpremnica = New DevExpress.XtraEditors.TextEdit()
        Me.lblOtpremnica = New DevExpress.XtraEditors.LabelControl()
        Me.lblTender = New DevExpress.XtraEditors.LabelControl()
        Me.lblValuta = New DevExpress.XtraEditors.LabelControl()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtDpoDani = New DevExpress.XtraEditors.TextEdit()
        Me.lblDPO = New DevExpress.XtraEditors.LabelControl()
        Me.lblVrstaFakture = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKontoPar = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontoPar = New DevExpress.XtraEditors.TextEdit()
        Me.lblKontoPar = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrimalac = New DevExpress.XtraEditors.TextEdit()
        Me.lblPrimalac = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKupac = New DevExpress.XtraEditors.LabelControl()
        Me.txtKupac = New DevExpress.XtraEditors.TextEdit()
        Me.lblKupac = New DevExpress.XtraEditors.LabelControl()
        Me.lblUpozorenje = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziZag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiZag = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlSta = New DevExpress.XtraEditors.PanelControl()
        Me.lblRMS_ID = New System.Windows.Forms.Label()
        Me.lbnLokacija = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPakovanje = New DevExpress.XtraEditors.LabelControl()
        Me.lbnGrupa = New DevExpress.XtraEditors.LabelControl()
        Me.lbnNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrebaciUnos = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiSta = New DevExpress.XtraEditors.DropDownButton()
        Me.LayoutStavki = New DevExpress.XtraLayout.LayoutControl()
        Me.cePOSUdioZavoda = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMarzaPosPopust = New DevExpress.XtraEditors.CalcEdit()
        Me.LookUpTarifa = New DevExpress.XtraEditors.LookUpEdit()
        Me.ceIznosBez = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMPCPopust = New DevExpress.XtraEditors.CalcEdit()
        Me.ceVPCPopust = New DevExpress.XtraEditors.CalcEdit()
        Me.chkKolicina = New DevExpress.XtraEditors.CheckEdit()
        Me.txtRokIsporuke = New DevExpress.XtraEditors.TextEdit()
        Me.deRokTrajanja = New DevExpress.XtraEditors.DateEdit()
        Me.txtDodatniOpis = New DevExpress.XtraEditors.MemoEdit()
        Me.txtGarancija = New DevExpress.XtraEditors.TextEdit()
        Me.txtSerBr = New DevExpress.XtraEditors.TextEdit()
        Me.txtPopustOpis = New DevExpress.XtraEditors.TextEdit()
        Me.txtPopustRacunica = New DevExpress.XtraEditors.TextEdit()
        Me.btnPopustOpis = New DevExpress.XtraEditors.SimpleButton()
        Me.ceIznos = New DevExpress.XtraEditors.CalcEdit()
        Me.cePopust = New DevExpress.XtraEditors.CalcEdit()
        Me.cePopustPos = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMPC = New DevExpress.XtraEditors.CalcEdit()
        Me.txtPorez = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorezPos = New DevExpress.XtraEditors.TextEdit()
        Me.GCUkupno = New DevExpress.XtraEditors.GroupControl()
        Me.lbnMinMarza = New DevExpress.XtraEditors.LabelControl()
        Me.lblMPCCijen = New DevExpress.XtraEditors.LabelControl()
        Me.lblVPCCijen = New DevExpress.XtraEditors.LabelControl()
        Me.lblUkupnoFakturaBez = New DevExpress.XtraEditors.LabelControl()
        Me.lblUkupnoFaktura = New DevExpress.XtraEditors.LabelControl()
        Me.ceVPC = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMarza = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMarzaPos = New DevExpress.XtraEditors.CalcEdit()
        Me.ceNC = New DevExpress.XtraEditors.CalcEdit()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblPOSUdioZavoda = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblSifra = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKolicina = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblNC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMarza = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMarzaIznos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblVPC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUkupno = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPorez2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPorez3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMPC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPopustPos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPopustIznos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnPopustOpisLabla = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPopustRacunica = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPopustOpis = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSerijskiBrojevi = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblGarancija = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDodatniOpis = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRokTrajanja = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRokIsporuke = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkKolicinalbl = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblVPCPopust = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMPCPopust = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblIznosBez = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblTarifa = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblIznos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.ZadnjaDonjaEmptyLinija = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lblMarzaPosPopust = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbnKataloski = New DevExpress.XtraEditors.LabelControl()
        Me.GCSta2 = New DevExpress.XtraGrid.GridControl()
        Me.GVSta2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MARZA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTRACUNICA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTOPIS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZVPV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZMPV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ROK2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_GARANCIJA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_POS_PLUKASE2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCUSTOMSUMMPV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKI2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_PROIZVID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRaspolozivostStavke2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_UNESENIBARKOD2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZNV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.imlPopup = New System.Windows.Forms.ImageList(Me.components)
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDole, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDole.SuspendLayout()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm_Zag.SuspendLayout()
        CType(Me.GVZag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel1.SuspendLayout()
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel2.SuspendLayout()
        Me.SCC.SuspendLayout()
        CType(Me.cboSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayout.SuspendLayout()
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.ceOmogucen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcMjeseci, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcMjeseci.SuspendLayout()
        CType(Me.ceBezKrajnjegDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deKrajnjiDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deKrajnjiDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKrajnjiDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vrijemeIzvrsavanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPonavljanje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPonavljanje.SuspendLayout()
        CType(Me.rgPonavljanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLETenderi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNarudzbe.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNarudzbe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNarudzba.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVozac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcIsporuke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcIsporuke.SuspendLayout()
        CType(Me.txtBrojIsporuke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatusIsporuke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBesplatnaIsporuka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNacinIsporuke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpValuta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimalacOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboVrstaFakture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStatVrijednostIzvoza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOtpreme.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOtpreme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtpremnica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDpoDani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoPar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimalac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.SuspendLayout()
        CType(Me.LayoutStavki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutStavki.SuspendLayout()
        CType(Me.cePOSUdioZavoda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMarzaPosPopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosBez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPCPopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVPCPopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRokIsporuke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRokTrajanja.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRokTrajanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDodatniOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGarancija.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPopustOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPopustRacunica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopust.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCUkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCUkupno.SuspendLayout()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMarza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMarzaPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPOSUdioZavoda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKolicina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMarza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMarzaIznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVPC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPorez2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPorez3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMPC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPopustPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPopustIznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPopustOpisLabla, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPopustRacunica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPopustOpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSerijskiBrojevi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGarancija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDodatniOpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRokTrajanja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRokIsporuke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKolicinalbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVPCPopust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMPCPopust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIznosBez, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTarifa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZadnjaDonjaEmptyLinija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMarzaPosPopust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSta2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GridLevelNode1.RelationName = "Level1"
        Me.GCSta.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(688, 264)
        Me.GCSta.TabIndex = 1
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colRMS_IZLAZ, Me.colRMS_NC, Me.colRMS_MARZA, Me.colRMS_VPC, Me.colRMS_MPC, Me.colRMS_POPUSTPOS, Me.colRMS_POPUSTV, Me.colRMS_POPUSTRACUNICA, Me.colRMS_POPUSTOPIS, Me.colRMS_POREZ, Me.colRMS_IZLAZVPV, Me.colRMS_IZLAZMPV, Me.colVS, Me.colAGP_NAZIV, Me.colRMS_TARIFA, Me.colART_POS_PLUKASE, Me.colRMS_ROK, Me.colRMS_GARANCIJA, Me.colCUSTOMSUMMPV, Me.colART_ZAMJENSKI, Me.colART_PROIZVID, Me.colRaspolozivostStavke, Me.colRMS_UNESENIBARKOD, Me.colRMS_IZLAZNV})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsBehavior.ReadOnly = True
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        Me.GVSta.OptionsView.ShowIndicator = False
        '
        'colRMS_ID
        '
        Me.colRMS_ID.Caption = "STAID"
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.Caption = "SIFRA"
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 64
        '
        'colART_KATBR
        '
        Me.colART_KATBR.Caption = "KATBR"
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "NAZIV"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 64
        '
        'colART_JM
        '
        Me.colART_JM.Caption = "JM"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        Me.colART_JM.Width = 50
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
        'colRMS_IZLAZ
        '
        Me.colRMS_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZ.Caption = "KOLICINA"
        Me.colRMS_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZ.FieldName = "RMS_IZLAZ"
        Me.colRMS_IZLAZ.Name = "colRMS_IZLAZ"
        Me.colRMS_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.VisibleIndex = 3
        Me.colRMS_IZLAZ.Width = 63
        '
        'colRMS_NC
        '
        Me.colRMS_NC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_NC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_NC.Caption = "NC"
        Me.colRMS_NC.DisplayFormat.FormatString = "n2"
        Me.colRMS_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_NC.FieldName = "RMS_NC"
        Me.colRMS_NC.Name = "colRMS_NC"
        Me.colRMS_NC.OptionsColumn.AllowEdit = False
        Me.colRMS_NC.OptionsColumn.AllowFocus = False
        Me.colRMS_NC.Width = 44
        '
        'colRMS_MARZA
        '
        Me.colRMS_MARZA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MARZA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MARZA.Caption = "MARZA"
        Me.colRMS_MARZA.DisplayFormat.FormatString = "n2"
        Me.colRMS_MARZA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MARZA.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA.Name = "colRMS_MARZA"
        Me.colRMS_MARZA.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA.OptionsColumn.AllowFocus = False
        Me.colRMS_MARZA.Width = 44
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_VPC.Caption = "CIJENABEZ"
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.Visible = True
        Me.colRMS_VPC.VisibleIndex = 4
        Me.colRMS_VPC.Width = 37
        '
        'colRMS_MPC
        '
        Me.colRMS_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MPC.Caption = "CIJENASA"
        Me.colRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC.FieldName = "RMS_MPC"
        Me.colRMS_MPC.Name = "colRMS_MPC"
        Me.colRMS_MPC.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC.Visible = True
        Me.colRMS_MPC.VisibleIndex = 5
        Me.colRMS_MPC.Width = 39
        '
        'colRMS_POPUSTPOS
        '
        Me.colRMS_POPUSTPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_POPUSTPOS.Caption = "POPUSTPOS"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.Name = "colRMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTPOS.Visible = True
        Me.colRMS_POPUSTPOS.VisibleIndex = 6
        Me.colRMS_POPUSTPOS.Width = 39
        '
        'colRMS_POPUSTV
        '
        Me.colRMS_POPUSTV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POPUSTV.Caption = "POPUST"
        Me.colRMS_POPUSTV.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTV.FieldName = "RMS_POPUSTV"
        Me.colRMS_POPUSTV.Name = "colRMS_POPUSTV"
        Me.colRMS_POPUSTV.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTV.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTV.Width = 44
        '
        'colRMS_POPUSTRACUNICA
        '
        Me.colRMS_POPUSTRACUNICA.Caption = "POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.FieldName = "RMS_POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.Name = "colRMS_POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTRACUNICA.Width = 44
        '
        'colRMS_POPUSTOPIS
        '
        Me.colRMS_POPUSTOPIS.Caption = "POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.FieldName = "RMS_POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.Name = "colRMS_POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTOPIS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTOPIS.Width = 44
        '
        'colRMS_POREZ
        '
        Me.colRMS_POREZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POREZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POREZ.Caption = "POREZ"
        Me.colRMS_POREZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_POREZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZ.Width = 44
        '
        'colRMS_IZLAZVPV
        '
        Me.colRMS_IZLAZVPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZVPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZVPV.Caption = "IZNOSBEZ"
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZVPV.FieldName = "RMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.Name = "colRMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZVPV", "{0:n2}")})
        Me.colRMS_IZLAZVPV.Visible = True
        Me.colRMS_IZLAZVPV.VisibleIndex = 7
        Me.colRMS_IZLAZVPV.Width = 100
        '
        'colRMS_IZLAZMPV
        '
        Me.colRMS_IZLAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZMPV.Caption = "IZNOSSA"
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZMPV.FieldName = "RMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.Name = "colRMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}")})
        Me.colRMS_IZLAZMPV.Visible = True
        Me.colRMS_IZLAZMPV.VisibleIndex = 8
        Me.colRMS_IZLAZMPV.Width = 158
        '
        'colVS
        '
        Me.colVS.Caption = "VS"
        Me.colVS.FieldName = "VS"
        Me.colVS.Name = "colVS"
        Me.colVS.OptionsColumn.AllowEdit = False
        Me.colVS.OptionsColumn.AllowFocus = False
        Me.colVS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_TARIFA.Visible = True
        Me.colRMS_TARIFA.VisibleIndex = 9
        Me.colRMS_TARIFA.Width = 40
        '
        'colART_POS_PLUKASE
        '
        Me.colART_POS_PLUKASE.FieldName = "ART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.Name = "colART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colART_POS_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colART_POS_PLUKASE.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_ROK
        '
        Me.colRMS_ROK.FieldName = "RMS_ROK"
        Me.colRMS_ROK.Name = "colRMS_ROK"
        Me.colRMS_ROK.OptionsColumn.AllowEdit = False
        Me.colRMS_ROK.OptionsColumn.AllowFocus = False
        Me.colRMS_ROK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_GARANCIJA
        '
        Me.colRMS_GARANCIJA.FieldName = "RMS_GARANCIJA"
        Me.colRMS_GARANCIJA.Name = "colRMS_GARANCIJA"
        Me.colRMS_GARANCIJA.OptionsColumn.AllowEdit = False
        Me.colRMS_GARANCIJA.OptionsColumn.AllowFocus = False
        Me.colRMS_GARANCIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colCUSTOMSUMMPV
        '
        Me.colCUSTOMSUMMPV.DisplayFormat.FormatString = "n6"
        Me.colCUSTOMSUMMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCUSTOMSUMMPV.FieldName = "CUSTOMSUMMPV"
        Me.colCUSTOMSUMMPV.Name = "colCUSTOMSUMMPV"
        Me.colCUSTOMSUMMPV.OptionsColumn.AllowEdit = False
        Me.colCUSTOMSUMMPV.OptionsColumn.AllowFocus = False
        Me.colCUSTOMSUMMPV.OptionsColumn.ShowInCustomizationForm = False
        '
        'colART_ZAMJENSKI
        '
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colART_PROIZVID
        '
        Me.colART_PROIZVID.FieldName = "ART_PROIZVID"
        Me.colART_PROIZVID.Name = "colART_PROIZVID"
        Me.colART_PROIZVID.OptionsColumn.AllowEdit = False
        Me.colART_PROIZVID.OptionsColumn.AllowFocus = False
        Me.colART_PROIZVID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRaspolozivostStavke
        '
        Me.colRaspolozivostStavke.Caption = "Raspolož."
        Me.colRaspolozivostStavke.DisplayFormat.FormatString = "n2"
        Me.colRaspolozivostStavke.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRaspolozivostStavke.FieldName = "RaspolozivostStavke"
        Me.colRaspolozivostStavke.Name = "colRaspolozivostStavke"
        Me.colRaspolozivostStavke.OptionsColumn.AllowEdit = False
        Me.colRaspolozivostStavke.OptionsColumn.AllowFocus = False
        Me.colRaspolozivostStavke.OptionsColumn.FixedWidth = True
        Me.colRaspolozivostStavke.OptionsColumn.ShowInCustomizationForm = False
        Me.colRaspolozivostStavke.Width = 60
        '
        'colRMS_UNESENIBARKOD
        '
        Me.colRMS_UNESENIBARKOD.FieldName = "RMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.Name = "colRMS_UNESENIBARKOD"
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.colRMS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        Me.colRMS_UNESENIBARKOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMS_IZLAZNV
        '
        Me.colRMS_IZLAZNV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZNV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZNV.FieldName = "RMS_IZLAZNV"
        Me.colRMS_IZLAZNV.Name = "colRMS_IZLAZNV"
        Me.colRMS_IZLAZNV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZNV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZNV", "{0:n2}", New Decimal(0))})
        '
        'pnlDole
        '
        Me.pnlDole.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlDole.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlDole.Controls.Add(Me.cboOpcije)
        Me.pnlDole.Controls.Add(Me.btnIzlaz)
        Me.pnlDole.Controls.Add(Me.btnNovaStavka)
        Me.pnlDole.Controls.Add(Me.btnIzmjeniStavku)
        Me.pnlDole.Location = New System.Drawing.Point(0, 266)
        Me.pnlDole.Name = "pnlDole"
        Me.pnlDole.Size = New System.Drawing.Size(690, 42)
        Me.pnlDole.TabIndex = 2
        '
        'cboOpcije
        '
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(132, 13)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 5
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 14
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
        Me.btnNovaStavka.Location = New System.Drawing.Point(471, 6)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(103, 32)
        Me.btnNovaStavka.TabIndex = 8
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(580, 6)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniStavku.TabIndex = 7
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(575, 10)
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
        Me.GCZag.ContextMenuStrip = Me.cm_Zag
        Me.GCZag.Location = New System.Drawing.Point(0, 56)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(688, 251)
        Me.GCZag.TabIndex = 2
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm_Zag
        '
        Me.cm_Zag.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_printListZag, Me.cm_karticaKupca, Me.cm_CRM, Me.cm_ArtikalInfo, Me.ToolStripMenuItem1, Me.cm_eMailKartica, Me.cm_eMailKartica2})
        Me.cm_Zag.Name = "cm_Zag"
        Me.cm_Zag.Size = New System.Drawing.Size(168, 142)
        '
        'cm_printListZag
        '
        Me.cm_printListZag.Image = CType(resources.GetObject("cm_printListZag.Image"), System.Drawing.Image)
        Me.cm_printListZag.Name = "cm_printListZag"
        Me.cm_printListZag.Size = New System.Drawing.Size(167, 22)
        Me.cm_printListZag.Text = "cm_printListZag"
        '
        'cm_karticaKupca
        '
        Me.cm_karticaKupca.Image = CType(resources.GetObject("cm_karticaKupca.Image"), System.Drawing.Image)
        Me.cm_karticaKupca.Name = "cm_karticaKupca"
        Me.cm_karticaKupca.Size = New System.Drawing.Size(167, 22)
        Me.cm_karticaKupca.Text = "cm_karticaKupca"
        '
        'cm_CRM
        '
        Me.cm_CRM.Image = CType(resources.GetObject("cm_CRM.Image"), System.Drawing.Image)
        Me.cm_CRM.Name = "cm_CRM"
        Me.cm_CRM.Size = New System.Drawing.Size(167, 22)
        Me.cm_CRM.Text = "cm_CRM"
        '
        'cm_ArtikalInfo
        '
        Me.cm_ArtikalInfo.Image = CType(resources.GetObject("cm_ArtikalInfo.Image"), System.Drawing.Image)
        Me.cm_ArtikalInfo.Name = "cm_ArtikalInfo"
        Me.cm_ArtikalInfo.Size = New System.Drawing.Size(167, 22)
        Me.cm_ArtikalInfo.Text = "cm_ArtikalInfo"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(164, 6)
        '
        'cm_eMailKartica
        '
        Me.cm_eMailKartica.Image = CType(resources.GetObject("cm_eMailKartica.Image"), System.Drawing.Image)
        Me.cm_eMailKartica.Name = "cm_eMailKartica"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
