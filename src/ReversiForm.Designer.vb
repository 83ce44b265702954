Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Partial Class ReversiForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(ReversiForm))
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
        Me.cm_Kopiranje = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVZag = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colREZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_DOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_DATDOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_PodVD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJEDNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_OTAC_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartnerNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_PRIMALAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_DPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_PRIMALACOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_ISPORUKA_NACIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_ISPORUKA_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_ISPORUKA_BESPLATNA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_ISPORUKA_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISPORUKA_NACIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISPORUKA_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_OVLASTENISERVIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOVLASTENISERVISNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_Datum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZ_NAPOMENA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRES_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRES_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRES_SIFRAOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRES_KOLICINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRES_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRES_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRES_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRES_ROK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRES_OTACID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRES_SERBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRES_GARANCIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRES_VPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRES_MPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnPrintPovrat = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintDOA = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintDAP = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintTransportniNalog = New DevExpress.XtraBars.BarButtonItem()
        Me.MyBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnServisKopiranjeDokumenta = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiIzgledForme = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVratiIzgled = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSnimiStaZatvori = New DevExpress.XtraBars.BarButtonItem()
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaStavka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniStavku = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlSta = New DevExpress.XtraEditors.SplitContainerControl()
        Me.lblNazivArtikla = New DevExpress.XtraEditors.LabelControl()
        Me.txtGarancija = New DevExpress.XtraEditors.TextEdit()
        Me.lblGarancija = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifraOpis = New DevExpress.XtraEditors.TextEdit()
        Me.memoDodatniOpis = New DevExpress.XtraEditors.MemoEdit()
        Me.lblDodatniOpis = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerBr = New DevExpress.XtraEditors.TextEdit()
        Me.lblSerBr = New DevExpress.XtraEditors.LabelControl()
        Me.lblIzlaz = New DevExpress.XtraEditors.LabelControl()
        Me.txtIzlazPorez = New DevExpress.XtraEditors.TextEdit()
        Me.txtVPV = New DevExpress.XtraEditors.TextEdit()
        Me.ceIzlaz = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMPV = New DevExpress.XtraEditors.CalcEdit()
        Me.lblRokTrajanja = New DevExpress.XtraEditors.LabelControl()
        Me.deRokTrajanja = New DevExpress.XtraEditors.DateEdit()
        Me.ceVPC = New DevExpress.XtraEditors.CalcEdit()
        Me.btnSnimiSta = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupStavke = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.txtPorez = New DevExpress.XtraEditors.TextEdit()
        Me.lblPorez = New DevExpress.XtraEditors.LabelControl()
        Me.lblCijenaBez = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorezPos = New DevExpress.XtraEditors.TextEdit()
        Me.txtTarifa = New DevExpress.XtraEditors.TextEdit()
        Me.lblPorezPos = New DevExpress.XtraEditors.LabelControl()
        Me.lblTarifa = New DevExpress.XtraEditors.LabelControl()
        Me.lblCijenaSa = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkaziSta = New DevExpress.XtraEditors.SimpleButton()
        Me.ceMPC = New DevExpress.XtraEditors.CalcEdit()
        Me.btnNovoZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlZag = New DevExpress.XtraEditors.PanelControl()
        Me.MRUPodVD = New DevExpress.XtraEditors.MRUEdit()
        Me.deDatumOtpreme = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatumOtpreme = New DevExpress.XtraEditors.LabelControl()
        Me.txtOtpremnica = New DevExpress.XtraEditors.TextEdit()
        Me.lblOtpremnica = New DevExpress.XtraEditors.LabelControl()
        Me.deDPO = New DevExpress.XtraEditors.DateEdit()
        Me.lblDPO = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrstaReversa = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblVrstaReversa = New DevExpress.XtraEditors.LabelControl()
        Me.lbnOvlasteniServis = New DevExpress.XtraEditors.LabelControl()
        Me.txtOvlasteniServis = New DevExpress.XtraEditors.TextEdit()
        Me.lblOvlasteniServis = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrimalacOpis = New DevExpress.XtraEditors.MemoEdit()
        Me.txtPrimalac = New DevExpress.XtraEditors.TextEdit()
        Me.lblPrimalac = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKupac = New DevExpress.XtraEditors.LabelControl()
        Me.txtKupac = New DevExpress.XtraEditors.TextEdit()
        Me.lblKupac = New DevExpress.XtraEditors.LabelControl()
        Me.lblNapomena2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena2 = New DevExpress.XtraEditors.MemoEdit()
        Me.gcIsporuke = New DevExpress.XtraEditors.GroupControl()
        Me.txtBrojIsporuke = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojIsporuke = New DevExpress.XtraEditors.LabelControl()
        Me.cboStatusIsporuke = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblStatusIsporuke = New DevExpress.XtraEditors.LabelControl()
        Me.ceBesplatnaIsporuka = New DevExpress.XtraEditors.CheckEdit()
        Me.cboNacinIsporuke = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblNacinIsporuke = New DevExpress.XtraEditors.LabelControl()
        Me.lblPodVD = New DevExpress.XtraEditors.LabelControl()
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
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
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
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSta.Panel2.SuspendLayout()
        Me.pnlSta.SuspendLayout()
        CType(Me.txtGarancija.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifraOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoDodatniOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIzlazPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVPV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIzlaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRokTrajanja.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRokTrajanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZag.SuspendLayout()
        CType(Me.MRUPodVD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOtpreme.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOtpreme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtpremnica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrstaReversa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOvlasteniServis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimalacOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimalac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcIsporuke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcIsporuke.SuspendLayout()
        CType(Me.txtBrojIsporuke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatusIsporuke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBesplatnaIsporuka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNacinIsporuke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TLV
        '
        Me.TLV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TLV.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.tlvSKL_ID, Me.tlvSKL_NAZIV, Me.tlvVrstaPrava, Me.tlvID, Me.tlvParentID, Me.tlv_SamoOpis})
        Me.TLV.Cursor = System.Windows.Forms.Cursors.Default
        Me.TLV.Location = New System.Drawing.Point(3, 4)
        Me.TLV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TLV.MinWidth = 23
        Me.TLV.Name = "TLV"
        Me.TLV.OptionsBehavior.Editable = False
        Me.TLV.OptionsMenu.EnableColumnMenu = False
        Me.TLV.OptionsMenu.EnableFooterMenu = False
        Me.TLV.OptionsView.ShowColumns = False
        Me.TLV.OptionsView.ShowHorzLines = False
        Me.TLV.OptionsView.ShowIndicator = False
        Me.TLV.OptionsView.ShowVertLines = False
        Me.TLV.SelectImageList = Me.imageCollection1
        Me.TLV.Size = New System.Drawing.Size(237, 699)
        Me.TLV.TabIndex = 3
        Me.TLV.TreeLevelWidth = 21
        '
        'tlvSKL_ID
        '
        Me.tlvSKL_ID.FieldName = "SKL_ID"
        Me.tlvSKL_ID.MinWidth = 23
        Me.tlvSKL_ID.Name = "tlvSKL_ID"
        Me.tlvSKL_ID.OptionsColumn.AllowEdit = False
        Me.tlvSKL_ID.OptionsColumn.AllowFocus = False
        Me.tlvSKL_ID.OptionsColumn.AllowSort = False
        Me.tlvSKL_ID.OptionsColumn.FixedWidth = True
        Me.tlvSKL_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.tlvSKL_ID.Width = 87
        '
        'tlvSKL_NAZIV
        '
        Me.tlvSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.tlvSKL_NAZIV.MinWidth = 40
        Me.tlvSKL_NAZIV.Name = "tlvSKL_NAZIV"
        Me.tlvSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowSort = False
        Me.tlvSKL_NAZIV.Visible = True
        Me.tlvSKL_NAZIV.VisibleIndex = 0
        Me.tlvSKL_NAZIV.Width = 87
        '
        'tlvVrstaPrava
        '
        Me.tlvVrstaPrava.Caption = "TreeListColumn1"
        Me.tlvVrstaPrava.FieldName = "VrstaPrava"
        Me.tlvVrstaPrava.MinWidth = 23
        Me.tlvVrstaPrava.Name = "tlvVrstaPrava"
        Me.tlvVrstaPrava.OptionsColumn.AllowEdit = False
        Me.tlvVrstaPrava.OptionsColumn.AllowFocus = False
        Me.tlvVrstaPrava.OptionsColumn.ShowInCustomizationForm = False
        Me.tlvVrstaPrava.Width = 87
        '
        'tlvID
        '
        Me.tlvID.Caption = "TreeListColumn1"
        Me.tlvID.FieldName = "ID"
        Me.tlvID.MinWidth = 23
        Me.tlvID.Name = "tlvID"
        Me.tlvID.OptionsColumn.AllowEdit = False
        Me.tlvID.OptionsColumn.AllowFocus = False
        Me.tlvID.OptionsColumn.ShowInCustomizationForm = False
        Me.tlvID.Width = 87
        '
        'tlvParentID
        '
        Me.tlvParentID.Caption = "TreeListColumn1"
        Me.tlvParentID.FieldName = "ParentID"
        Me.tlvParentID.MinWidth = 23
        Me.tlvParentID.Name = "tlvParentID"
        Me.tlvParentID.OptionsColumn.AllowEdit = False
        Me.tlvParentID.OptionsColumn.AllowFocus = False
        Me.tlvParentID.OptionsColumn.ShowInCustomizationForm = False
        Me.tlvParentID.Width = 87
        '
        'tlv_SamoOpis
        '
        Me.tlv_SamoOpis.FieldName = "SAMOOPIS"
        Me.tlv_SamoOpis.MinWidth = 23
        Me.tlv_SamoOpis.Name = "tlv_SamoOpis"
        Me.tlv_SamoOpis.OptionsColumn.ShowInCustomizationForm = False
        Me.tlv_SamoOpis.Width = 87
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
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(1014, 15)
        Me.btnIzmjeniZaglavlje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(120, 39)
        Me.btnIzmjeniZaglavlje.TabIndex = 19
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboGodina)
        Me.GroupControl2.Location = New System.Drawing.Point(247, 4)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(225, 66)
        Me.GroupControl2.TabIndex = 18
        Me.GroupControl2.Text = "GroupControl2"
        '
        'cboGodina
        '
        Me.cboGodina.Location = New System.Drawing.Point(10, 30)
        Me.cboGodina.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 11
        Me.cboGodina.Properties.NullText = ""
        Me.cboGodina.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboGodina.Properties.PopupSizeable = False
        Me.cboGodina.Properties.PopupWidth = 169
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(204, 22)
        Me.cboGodina.TabIndex = 3
        '
        'SCC
        '
        Me.SCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(247, 74)
        Me.SCC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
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
        Me.SCC.Size = New System.Drawing.Size(887, 582)
        Me.SCC.SplitterPosition = 217
        Me.SCC.TabIndex = 52
        Me.SCC.Text = "SplitContainerControl1"
        '
        'GCZag
        '
        Me.GCZag.ContextMenuStrip = Me.cm
        Me.GCZag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCZag.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GCZag.Location = New System.Drawing.Point(0, 0)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(887, 217)
        Me.GCZag.TabIndex = 1
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'cm
        '
        Me.cm.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_Kopiranje})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(173, 30)
        '
        'cm_Kopiranje
        '
        Me.cm_Kopiranje.Image = CType(resources.GetObject("cm_Kopiranje.Image"), System.Drawing.Image)
        Me.cm_Kopiranje.Name = "cm_Kopiranje"
        Me.cm_Kopiranje.Size = New System.Drawing.Size(172, 26)
        Me.cm_Kopiranje.Text = "cm_Kopiranje"
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colREZ_ID, Me.colREZ_SKLADISTE, Me.colREZ_DOK, Me.colREZ_DATDOK, Me.colREZ_DOKPRATECI, Me.colREZ_DATDOKPRATECI, Me.colREZ_VD, Me.colREZ_PodVD, Me.colREZ_KNJIZENO, Me.colREZ_OBRJED, Me.colOBRJEDNAZIV, Me.colREZ_OTAC_ID, Me.colREZ_PARTNER, Me.colPartnerNaziv, Me.colREZ_PRIMALAC, Me.colREZ_DPO, Me.colREZ_PRIMALACOPIS, Me.colREZ_ISPORUKA_NACIN, Me.colREZ_ISPORUKA_STATUS, Me.colREZ_ISPORUKA_BESPLATNA, Me.colREZ_ISPORUKA_BROJ, Me.colISPORUKA_NACIN, Me.colISPORUKA_STATUS, Me.colREZ_OVLASTENISERVIS, Me.colOVLASTENISERVISNAZIV, Me.colREZ_Datum_vrijeme, Me.colREZ_NAPOMENA, Me.colREZ_NAPOMENA2, Me.colTIPPARTNERA})
        Me.GVZag.DetailHeight = 431
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupCount = 1
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "REZ_SKLADISTE", Nothing, "", 0)})
        Me.GVZag.IndicatorWidth = 35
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
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colREZ_SKLADISTE, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colREZ_DOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colREZ_DATDOK, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colREZ_ID
        '
        Me.colREZ_ID.Caption = "ID"
        Me.colREZ_ID.FieldName = "REZ_ID"
        Me.colREZ_ID.MinWidth = 23
        Me.colREZ_ID.Name = "colREZ_ID"
        Me.colREZ_ID.OptionsColumn.AllowEdit = False
        Me.colREZ_ID.OptionsColumn.AllowFocus = False
        Me.colREZ_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_ID.Width = 87
        '
        'colREZ_SKLADISTE
        '
        Me.colREZ_SKLADISTE.FieldName = "REZ_SKLADISTE"
        Me.colREZ_SKLADISTE.MinWidth = 23
        Me.colREZ_SKLADISTE.Name = "colREZ_SKLADISTE"
        Me.colREZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colREZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colREZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_SKLADISTE.Visible = True
        Me.colREZ_SKLADISTE.VisibleIndex = 1
        Me.colREZ_SKLADISTE.Width = 105
        '
        'colREZ_DOK
        '
        Me.colREZ_DOK.FieldName = "REZ_DOK"
        Me.colREZ_DOK.MinWidth = 23
        Me.colREZ_DOK.Name = "colREZ_DOK"
        Me.colREZ_DOK.OptionsColumn.AllowEdit = False
        Me.colREZ_DOK.OptionsColumn.AllowFocus = False
        Me.colREZ_DOK.OptionsColumn.FixedWidth = True
        Me.colREZ_DOK.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colREZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colREZ_DOK.Visible = True
        Me.colREZ_DOK.VisibleIndex = 0
        Me.colREZ_DOK.Width = 118
        '
        'colREZ_DATDOK
        '
        Me.colREZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colREZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colREZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colREZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colREZ_DATDOK.FieldName = "REZ_DATDOK"
        Me.colREZ_DATDOK.MinWidth = 23
        Me.colREZ_DATDOK.Name = "colREZ_DATDOK"
        Me.colREZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colREZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colREZ_DATDOK.OptionsColumn.FixedWidth = True
        Me.colREZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colREZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colREZ_DATDOK.Visible = True
        Me.colREZ_DATDOK.VisibleIndex = 1
        Me.colREZ_DATDOK.Width = 111
        '
        'colREZ_DOKPRATECI
        '
        Me.colREZ_DOKPRATECI.FieldName = "REZ_DOKPRATECI"
        Me.colREZ_DOKPRATECI.MinWidth = 23
        Me.colREZ_DOKPRATECI.Name = "colREZ_DOKPRATECI"
        Me.colREZ_DOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colREZ_DOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colREZ_DOKPRATECI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_DOKPRATECI.Visible = True
        Me.colREZ_DOKPRATECI.VisibleIndex = 2
        Me.colREZ_DOKPRATECI.Width = 261
        '
        'colREZ_DATDOKPRATECI
        '
        Me.colREZ_DATDOKPRATECI.DisplayFormat.FormatString = "d"
        Me.colREZ_DATDOKPRATECI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colREZ_DATDOKPRATECI.FieldName = "REZ_DATDOKPRATECI"
        Me.colREZ_DATDOKPRATECI.MinWidth = 23
        Me.colREZ_DATDOKPRATECI.Name = "colREZ_DATDOKPRATECI"
        Me.colREZ_DATDOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colREZ_DATDOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colREZ_DATDOKPRATECI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_DATDOKPRATECI.Visible = True
        Me.colREZ_DATDOKPRATECI.VisibleIndex = 6
        Me.colREZ_DATDOKPRATECI.Width = 87
        '
        'colREZ_VD
        '
        Me.colREZ_VD.FieldName = "REZ_VD"
        Me.colREZ_VD.MinWidth = 23
        Me.colREZ_VD.Name = "colREZ_VD"
        Me.colREZ_VD.OptionsColumn.AllowEdit = False
        Me.colREZ_VD.OptionsColumn.AllowFocus = False
        Me.colREZ_VD.OptionsColumn.ShowInCustomizationForm = False
        Me.colREZ_VD.Width = 87
        '
        'colREZ_PodVD
        '
        Me.colREZ_PodVD.FieldName = "REZ_PodVD"
        Me.colREZ_PodVD.MinWidth = 23
        Me.colREZ_PodVD.Name = "colREZ_PodVD"
        Me.colREZ_PodVD.OptionsColumn.AllowEdit = False
        Me.colREZ_PodVD.OptionsColumn.AllowFocus = False
        Me.colREZ_PodVD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_PodVD.Width = 301
        '
        'colREZ_KNJIZENO
        '
        Me.colREZ_KNJIZENO.FieldName = "REZ_KNJIZENO"
        Me.colREZ_KNJIZENO.MinWidth = 23
        Me.colREZ_KNJIZENO.Name = "colREZ_KNJIZENO"
        Me.colREZ_KNJIZENO.OptionsColumn.AllowEdit = False
        Me.colREZ_KNJIZENO.OptionsColumn.AllowFocus = False
        Me.colREZ_KNJIZENO.OptionsColumn.ShowInCustomizationForm = False
        Me.colREZ_KNJIZENO.Width = 87
        '
        'colREZ_OBRJED
        '
        Me.colREZ_OBRJED.FieldName = "REZ_OBRJED"
        Me.colREZ_OBRJED.MinWidth = 23
        Me.colREZ_OBRJED.Name = "colREZ_OBRJED"
        Me.colREZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colREZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colREZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_OBRJED.Visible = True
        Me.colREZ_OBRJED.VisibleIndex = 3
        Me.colREZ_OBRJED.Width = 112
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.MinWidth = 23
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOBRJEDNAZIV.Visible = True
        Me.colOBRJEDNAZIV.VisibleIndex = 4
        Me.colOBRJEDNAZIV.Width = 118
        '
        'colREZ_OTAC_ID
        '
        Me.colREZ_OTAC_ID.FieldName = "REZ_OTAC_ID"
        Me.colREZ_OTAC_ID.MinWidth = 23
        Me.colREZ_OTAC_ID.Name = "colREZ_OTAC_ID"
        Me.colREZ_OTAC_ID.OptionsColumn.AllowEdit = False
        Me.colREZ_OTAC_ID.OptionsColumn.AllowFocus = False
        Me.colREZ_OTAC_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colREZ_OTAC_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_OTAC_ID.Width = 87
        '
        'colREZ_PARTNER
        '
        Me.colREZ_PARTNER.FieldName = "REZ_PARTNER"
        Me.colREZ_PARTNER.MinWidth = 23
        Me.colREZ_PARTNER.Name = "colREZ_PARTNER"
        Me.colREZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colREZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colREZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_PARTNER.Width = 87
        '
        'colPartnerNaziv
        '
        Me.colPartnerNaziv.FieldName = "PARTNERNAZIV"
        Me.colPartnerNaziv.MinWidth = 23
        Me.colPartnerNaziv.Name = "colPartnerNaziv"
        Me.colPartnerNaziv.OptionsColumn.AllowEdit = False
        Me.colPartnerNaziv.OptionsColumn.AllowFocus = False
        Me.colPartnerNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPartnerNaziv.Width = 87
        '
        'colREZ_PRIMALAC
        '
        Me.colREZ_PRIMALAC.FieldName = "REZ_PRIMALAC"
        Me.colREZ_PRIMALAC.MinWidth = 23
        Me.colREZ_PRIMALAC.Name = "colREZ_PRIMALAC"
        Me.colREZ_PRIMALAC.OptionsColumn.AllowEdit = False
        Me.colREZ_PRIMALAC.OptionsColumn.AllowFocus = False
        Me.colREZ_PRIMALAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_PRIMALAC.Width = 87
        '
        'colREZ_DPO
        '
        Me.colREZ_DPO.DisplayFormat.FormatString = "d"
        Me.colREZ_DPO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colREZ_DPO.FieldName = "REZ_DPO"
        Me.colREZ_DPO.MinWidth = 23
        Me.colREZ_DPO.Name = "colREZ_DPO"
        Me.colREZ_DPO.OptionsColumn.AllowEdit = False
        Me.colREZ_DPO.OptionsColumn.AllowFocus = False
        Me.colREZ_DPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colREZ_DPO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colREZ_DPO.Visible = True
        Me.colREZ_DPO.VisibleIndex = 5
        Me.colREZ_DPO.Width = 87
        '
        'colREZ_PRIMALACOPIS
        '
        Me.colREZ_PRIMALACOPIS.FieldName = "PRIMALACNAZIV"
        Me.colREZ_PRIMALACOPIS.MinWidth = 23
        Me.colREZ_PRIMALACOPIS.Name = "colREZ_PRIMALACOPIS"
        Me.colREZ_PRIMALACOPIS.OptionsColumn.AllowEdit = False
        Me.colREZ_PRIMALACOPIS.OptionsColumn.AllowFocus = False
        Me.colREZ_PRIMALACOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colREZ_PRIMALACOPIS.Visible = True
        Me.colREZ_PRIMALACOPIS.VisibleIndex = 7
        Me.colREZ_PRIMALACOPIS.Width = 87
        '
        'colREZ_ISPORUKA_NACIN
        '
        Me.colREZ_ISPORUKA_NACIN.FieldName = "REZ_ISPORUKA_NACIN"
        Me.colREZ_ISPORUKA_NACIN.MinWidth = 23
        Me.colREZ_ISPORUKA_NACIN.Name = "colREZ_ISPORUKA_NACIN"
        Me.colREZ_ISPORUKA_NACIN.OptionsColumn.AllowEdit = False
        Me.colREZ_ISPORUKA_NACIN.OptionsColumn.AllowFocus = False
        Me.colREZ_ISPORUKA_NACIN.OptionsColumn.ShowInCustomizationForm = False
        Me.colREZ_ISPORUKA_NACIN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_ISPORUKA_NACIN.Width = 87
        '
        'colREZ_ISPORUKA_STATUS
        '
        Me.colREZ_ISPORUKA_STATUS.FieldName = "REZ_ISPORUKA_STATUS"
        Me.colREZ_ISPORUKA_STATUS.MinWidth = 23
        Me.colREZ_ISPORUKA_STATUS.Name = "colREZ_ISPORUKA_STATUS"
        Me.colREZ_ISPORUKA_STATUS.OptionsColumn.AllowEdit = False
        Me.colREZ_ISPORUKA_STATUS.OptionsColumn.AllowFocus = False
        Me.colREZ_ISPORUKA_STATUS.OptionsColumn.ShowInCustomizationForm = False
        Me.colREZ_ISPORUKA_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_ISPORUKA_STATUS.Width = 87
        '
        'colREZ_ISPORUKA_BESPLATNA
        '
        Me.colREZ_ISPORUKA_BESPLATNA.FieldName = "REZ_ISPORUKA_BESPLATNA"
        Me.colREZ_ISPORUKA_BESPLATNA.MinWidth = 23
        Me.colREZ_ISPORUKA_BESPLATNA.Name = "colREZ_ISPORUKA_BESPLATNA"
        Me.colREZ_ISPORUKA_BESPLATNA.OptionsColumn.AllowEdit = False
        Me.colREZ_ISPORUKA_BESPLATNA.OptionsColumn.AllowFocus = False
        Me.colREZ_ISPORUKA_BESPLATNA.Width = 87
        '
        'colREZ_ISPORUKA_BROJ
        '
        Me.colREZ_ISPORUKA_BROJ.FieldName = "REZ_ISPORUKA_BROJ"
        Me.colREZ_ISPORUKA_BROJ.MinWidth = 23
        Me.colREZ_ISPORUKA_BROJ.Name = "colREZ_ISPORUKA_BROJ"
        Me.colREZ_ISPORUKA_BROJ.OptionsColumn.AllowEdit = False
        Me.colREZ_ISPORUKA_BROJ.OptionsColumn.AllowFocus = False
        Me.colREZ_ISPORUKA_BROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_ISPORUKA_BROJ.Width = 87
        '
        'colISPORUKA_NACIN
        '
        Me.colISPORUKA_NACIN.FieldName = "ISPORUKA_NACIN"
        Me.colISPORUKA_NACIN.MinWidth = 23
        Me.colISPORUKA_NACIN.Name = "colISPORUKA_NACIN"
        Me.colISPORUKA_NACIN.OptionsColumn.AllowEdit = False
        Me.colISPORUKA_NACIN.OptionsColumn.AllowFocus = False
        Me.colISPORUKA_NACIN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colISPORUKA_NACIN.Width = 87
        '
        'colISPORUKA_STATUS
        '
        Me.colISPORUKA_STATUS.FieldName = "ISPORUKA_STATUS"
        Me.colISPORUKA_STATUS.MinWidth = 23
        Me.colISPORUKA_STATUS.Name = "colISPORUKA_STATUS"
        Me.colISPORUKA_STATUS.OptionsColumn.AllowEdit = False
        Me.colISPORUKA_STATUS.OptionsColumn.AllowFocus = False
        Me.colISPORUKA_STATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colISPORUKA_STATUS.Width = 87
        '
        'colREZ_OVLASTENISERVIS
        '
        Me.colREZ_OVLASTENISERVIS.FieldName = "REZ_OVLASTENISERVIS"
        Me.colREZ_OVLASTENISERVIS.MinWidth = 23
        Me.colREZ_OVLASTENISERVIS.Name = "colREZ_OVLASTENISERVIS"
        Me.colREZ_OVLASTENISERVIS.OptionsColumn.AllowEdit = False
        Me.colREZ_OVLASTENISERVIS.OptionsColumn.AllowFocus = False
        Me.colREZ_OVLASTENISERVIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_OVLASTENISERVIS.Width = 87
        '
        'colOVLASTENISERVISNAZIV
        '
        Me.colOVLASTENISERVISNAZIV.FieldName = "OVLASTENISERVISNAZIV"
        Me.colOVLASTENISERVISNAZIV.MinWidth = 23
        Me.colOVLASTENISERVISNAZIV.Name = "colOVLASTENISERVISNAZIV"
        Me.colOVLASTENISERVISNAZIV.OptionsColumn.AllowEdit = False
        Me.colOVLASTENISERVISNAZIV.OptionsColumn.AllowFocus = False
        Me.colOVLASTENISERVISNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOVLASTENISERVISNAZIV.Width = 87
        '
        'colREZ_Datum_vrijeme
        '
        Me.colREZ_Datum_vrijeme.DisplayFormat.FormatString = "d"
        Me.colREZ_Datum_vrijeme.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colREZ_Datum_vrijeme.FieldName = "REZ_Datum_vrijeme"
        Me.colREZ_Datum_vrijeme.MinWidth = 23
        Me.colREZ_Datum_vrijeme.Name = "colREZ_Datum_vrijeme"
        Me.colREZ_Datum_vrijeme.OptionsColumn.AllowEdit = False
        Me.colREZ_Datum_vrijeme.OptionsColumn.AllowFocus = False
        Me.colREZ_Datum_vrijeme.Width = 87
        '
        'colREZ_NAPOMENA
        '
        Me.colREZ_NAPOMENA.FieldName = "REZ_NAPOMENA"
        Me.colREZ_NAPOMENA.MinWidth = 23
        Me.colREZ_NAPOMENA.Name = "colREZ_NAPOMENA"
        Me.colREZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colREZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colREZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_NAPOMENA.Width = 87
        '
        'colREZ_NAPOMENA2
        '
        Me.colREZ_NAPOMENA2.FieldName = "REZ_NAPOMENA2"
        Me.colREZ_NAPOMENA2.MinWidth = 23
        Me.colREZ_NAPOMENA2.Name = "colREZ_NAPOMENA2"
        Me.colREZ_NAPOMENA2.OptionsColumn.AllowEdit = False
        Me.colREZ_NAPOMENA2.OptionsColumn.AllowFocus = False
        Me.colREZ_NAPOMENA2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colREZ_NAPOMENA2.Width = 87
        '
        'colTIPPARTNERA
        '
        Me.colTIPPARTNERA.FieldName = "TIPPARTNERA"
        Me.colTIPPARTNERA.MinWidth = 23
        Me.colTIPPARTNERA.Name = "colTIPPARTNERA"
        Me.colTIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.colTIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.colTIPPARTNERA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colTIPPARTNERA.Width = 87
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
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
        'GCSta
        '
        Me.GCSta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCSta.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(887, 353)
        Me.GCSta.TabIndex = 2
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRES_ID, Me.colRES_SIFRA, Me.colART_KATBR, Me.colRES_SIFRAOPIS, Me.colART_JM, Me.colART_GRUPA, Me.colAGP_NAZIV, Me.colRES_KOLICINA, Me.colRES_VPC, Me.colRES_MPC, Me.colRES_STATUS, Me.colRES_ROK, Me.colRES_OTACID, Me.colRES_SERBR, Me.colRES_GARANCIJA, Me.colRES_VPV, Me.colRES_MPV})
        Me.GVSta.DetailHeight = 431
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.IndicatorWidth = 35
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
        'colRES_ID
        '
        Me.colRES_ID.Caption = "ID"
        Me.colRES_ID.FieldName = "RES_ID"
        Me.colRES_ID.MinWidth = 23
        Me.colRES_ID.Name = "colRES_ID"
        Me.colRES_ID.OptionsColumn.AllowEdit = False
        Me.colRES_ID.OptionsColumn.AllowFocus = False
        Me.colRES_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRES_ID.Width = 87
        '
        'colRES_SIFRA
        '
        Me.colRES_SIFRA.FieldName = "RES_SIFRA"
        Me.colRES_SIFRA.MinWidth = 23
        Me.colRES_SIFRA.Name = "colRES_SIFRA"
        Me.colRES_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRES_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRES_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRES_SIFRA.Visible = True
        Me.colRES_SIFRA.VisibleIndex = 0
        Me.colRES_SIFRA.Width = 79
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.MinWidth = 23
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_KATBR.Width = 87
        '
        'colRES_SIFRAOPIS
        '
        Me.colRES_SIFRAOPIS.FieldName = "RES_SIFRAOPIS"
        Me.colRES_SIFRAOPIS.MinWidth = 23
        Me.colRES_SIFRAOPIS.Name = "colRES_SIFRAOPIS"
        Me.colRES_SIFRAOPIS.OptionsColumn.AllowEdit = False
        Me.colRES_SIFRAOPIS.OptionsColumn.AllowFocus = False
        Me.colRES_SIFRAOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRES_SIFRAOPIS.Visible = True
        Me.colRES_SIFRAOPIS.VisibleIndex = 1
        Me.colRES_SIFRAOPIS.Width = 140
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.MinWidth = 23
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Width = 70
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.MinWidth = 23
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_GRUPA.Width = 87
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.MinWidth = 23
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_NAZIV.Width = 87
        '
        'colRES_KOLICINA
        '
        Me.colRES_KOLICINA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRES_KOLICINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRES_KOLICINA.DisplayFormat.FormatString = "n2"
        Me.colRES_KOLICINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRES_KOLICINA.FieldName = "RES_KOLICINA"
        Me.colRES_KOLICINA.MinWidth = 23
        Me.colRES_KOLICINA.Name = "colRES_KOLICINA"
        Me.colRES_KOLICINA.OptionsColumn.AllowEdit = False
        Me.colRES_KOLICINA.OptionsColumn.AllowFocus = False
        Me.colRES_KOLICINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRES_KOLICINA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RES_KOLICINA", "{0:n2}")})
        Me.colRES_KOLICINA.Visible = True
        Me.colRES_KOLICINA.VisibleIndex = 2
        Me.colRES_KOLICINA.Width = 87
        '
        'colRES_VPC
        '
        Me.colRES_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRES_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRES_VPC.DisplayFormat.FormatString = "n2"
        Me.colRES_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRES_VPC.FieldName = "RES_VPC"
        Me.colRES_VPC.MinWidth = 23
        Me.colRES_VPC.Name = "colRES_VPC"
        Me.colRES_VPC.OptionsColumn.AllowEdit = False
        Me.colRES_VPC.OptionsColumn.AllowFocus = False
        Me.colRES_VPC.Width = 87
        '
        'colRES_MPC
        '
        Me.colRES_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRES_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRES_MPC.DisplayFormat.FormatString = "n2"
        Me.colRES_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRES_MPC.FieldName = "RES_MPC"
        Me.colRES_MPC.MinWidth = 23
        Me.colRES_MPC.Name = "colRES_MPC"
        Me.colRES_MPC.OptionsColumn.AllowEdit = False
        Me.colRES_MPC.OptionsColumn.AllowFocus = False
        Me.colRES_MPC.Width = 87
        '
        'colRES_STATUS
        '
        Me.colRES_STATUS.FieldName = "RES_STATUS"
        Me.colRES_STATUS.MinWidth = 23
        Me.colRES_STATUS.Name = "colRES_STATUS"
        Me.colRES_STATUS.OptionsColumn.AllowEdit = False
        Me.colRES_STATUS.OptionsColumn.AllowFocus = False
        Me.colRES_STATUS.Width = 87
        '
        'colRES_ROK
        '
        Me.colRES_ROK.AppearanceCell.Options.UseTextOptions = True
        Me.colRES_ROK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRES_ROK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRES_ROK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRES_ROK.FieldName = "RES_ROK"
        Me.colRES_ROK.MinWidth = 23
        Me.colRES_ROK.Name = "colRES_ROK"
        Me.colRES_ROK.OptionsColumn.AllowEdit = False
        Me.colRES_ROK.OptionsColumn.AllowFocus = False
        Me.colRES_ROK.Width = 87
        '
        'colRES_OTACID
        '
        Me.colRES_OTACID.FieldName = "RES_OTACID"
        Me.colRES_OTACID.MinWidth = 23
        Me.colRES_OTACID.Name = "colRES_OTACID"
        Me.colRES_OTACID.OptionsColumn.AllowEdit = False
        Me.colRES_OTACID.OptionsColumn.AllowFocus = False
        Me.colRES_OTACID.OptionsColumn.ShowInCustomizationForm = False
        Me.colRES_OTACID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRES_OTACID.Width = 87
        '
        'colRES_SERBR
        '
        Me.colRES_SERBR.FieldName = "RES_SERBR"
        Me.colRES_SERBR.MinWidth = 23
        Me.colRES_SERBR.Name = "colRES_SERBR"
        Me.colRES_SERBR.OptionsColumn.AllowEdit = False
        Me.colRES_SERBR.OptionsColumn.AllowFocus = False
        Me.colRES_SERBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRES_SERBR.Visible = True
        Me.colRES_SERBR.VisibleIndex = 3
        Me.colRES_SERBR.Width = 87
        '
        'colRES_GARANCIJA
        '
        Me.colRES_GARANCIJA.FieldName = "RES_GARANCIJA"
        Me.colRES_GARANCIJA.MinWidth = 23
        Me.colRES_GARANCIJA.Name = "colRES_GARANCIJA"
        Me.colRES_GARANCIJA.OptionsColumn.AllowEdit = False
        Me.colRES_GARANCIJA.OptionsColumn.AllowFocus = False
        Me.colRES_GARANCIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRES_GARANCIJA.Visible = True
        Me.colRES_GARANCIJA.VisibleIndex = 4
        Me.colRES_GARANCIJA.Width = 87
        '
        'colRES_VPV
        '
        Me.colRES_VPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRES_VPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRES_VPV.DisplayFormat.FormatString = "n2"
        Me.colRES_VPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRES_VPV.FieldName = "RES_VPV"
        Me.colRES_VPV.MinWidth = 23
        Me.colRES_VPV.Name = "colRES_VPV"
        Me.colRES_VPV.OptionsColumn.AllowEdit = False
        Me.colRES_VPV.OptionsColumn.AllowFocus = False
        Me.colRES_VPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RES_VPV", "{0:n2}", CType(0D, Decimal))})
        Me.colRES_VPV.Visible = True
        Me.colRES_VPV.VisibleIndex = 5
        Me.colRES_VPV.Width = 87
        '
        'colRES_MPV
        '
        Me.colRES_MPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRES_MPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRES_MPV.DisplayFormat.FormatString = "n2"
        Me.colRES_MPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRES_MPV.FieldName = "RES_MPV"
        Me.colRES_MPV.MinWidth = 23
        Me.colRES_MPV.Name = "colRES_MPV"
        Me.colRES_MPV.OptionsColumn.AllowEdit = False
        Me.colRES_MPV.OptionsColumn.AllowFocus = False
        Me.colRES_MPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RES_MPV", "{0:n2}")})
        Me.colRES_MPV.Visible = True
        Me.colRES_MPV.VisibleIndex = 6
        Me.colRES_MPV.Width = 87
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.PopupPrint
        Me.btnPrint.Location = New System.Drawing.Point(374, 663)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(120, 39)
        Me.btnPrint.TabIndex = 56
        Me.btnPrint.Text = "btnPrint"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintPovrat), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintDOA), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintDAP), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintTransportniNalog)})
        Me.PopupPrint.Manager = Me.MyBarManager
        Me.PopupPrint.Name = "PopupPrint"
        '
        'btnPrintPovrat
        '
        Me.btnPrintPovrat.Caption = "btnPrintPovrat"
        Me.btnPrintPovrat.Id = 13
        Me.btnPrintPovrat.ImageOptions.Image = CType(resources.GetObject("btnPrintPovrat.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintPovrat.Name = "btnPrintPovrat"
        '
        'btnPrintDOA
        '
        Me.btnPrintDOA.Caption = "btnPrintDOA"
        Me.btnPrintDOA.Id = 12
        Me.btnPrintDOA.ImageOptions.Image = CType(resources.GetObject("btnPrintDOA.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintDOA.Name = "btnPrintDOA"
        '
        'btnPrintDAP
        '
        Me.btnPrintDAP.Caption = "btnPrintDAP"
        Me.btnPrintDAP.Id = 15
        Me.btnPrintDAP.ImageOptions.Image = CType(resources.GetObject("btnPrintDAP.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintDAP.Name = "btnPrintDAP"
        '
        'btnPrintTransportniNalog
        '
        Me.btnPrintTransportniNalog.Caption = "btnPrintTransportniNalog"
        Me.btnPrintTransportniNalog.Id = 16
        Me.btnPrintTransportniNalog.ImageOptions.Image = CType(resources.GetObject("btnPrintTransportniNalog.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintTransportniNalog.Name = "btnPrintTransportniNalog"
        '
        'MyBarManager
        '
        Me.MyBarManager.DockControls.Add(Me.barDockControlTop)
        Me.MyBarManager.DockControls.Add(Me.barDockControlBottom)
        Me.MyBarManager.DockControls.Add(Me.barDockControlLeft)
        Me.MyBarManager.DockControls.Add(Me.barDockControlRight)
        Me.MyBarManager.Form = Me
        Me.MyBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnServisKopiranjeDokumenta, Me.btnSnimiIzgledForme, Me.btnVratiIzgled, Me.btnSnimiStaZatvori, Me.btnPrintDOA, Me.btnPrintPovrat, Me.btnPrintDAP, Me.btnPrintTransportniNalog})
        Me.MyBarManager.MaxItemId = 17
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.MyBarManager
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1141, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 708)
        Me.barDockControlBottom.Manager = Me.MyBarManager
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1141, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.MyBarManager
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 708)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1141, 0)
        Me.barDockControlRight.Manager = Me.MyBarManager
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 708)
        '
        'btnServisKopiranjeDokumenta
        '
        Me.btnServisKopiranjeDokumenta.Caption = "btnServisKopiranjeDokumenta"
        Me.btnServisKopiranjeDokumenta.Id = 0
        Me.btnServisKopiranjeDokumenta.ImageOptions.Image = CType(resources.GetObject("btnServisKopiranjeDokumenta.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisKopiranjeDokumenta.Name = "btnServisKopiranjeDokumenta"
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
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(502, 663)
        Me.btnServisi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(120, 39)
        Me.btnServisi.TabIndex = 57
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgledForme, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVratiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisKopiranjeDokumenta, True)})
        Me.PopupServisi.Manager = Me.MyBarManager
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(247, 663)
        Me.btnIzlaz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(120, 39)
        Me.btnIzlaz.TabIndex = 55
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovaStavka
        '
        Me.btnNovaStavka.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaStavka.Location = New System.Drawing.Point(887, 663)
        Me.btnNovaStavka.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNovaStavka.Name = "btnNovaStavka"
        Me.btnNovaStavka.Size = New System.Drawing.Size(120, 39)
        Me.btnNovaStavka.TabIndex = 54
        Me.btnNovaStavka.Text = "btnNovaStavka"
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(1014, 663)
        Me.btnIzmjeniStavku.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(120, 39)
        Me.btnIzmjeniStavku.TabIndex = 53
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Horizontal = False
        Me.pnlSta.Location = New System.Drawing.Point(1097, 15)
        Me.pnlSta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlSta.Name = "pnlSta"
        '
        'pnlSta.Panel1
        '
        Me.pnlSta.Panel1.MinSize = 100
        Me.pnlSta.Panel1.Text = "Panel1"
        '
        'pnlSta.Panel2
        '
        Me.pnlSta.Panel2.Controls.Add(Me.lblNazivArtikla)
        Me.pnlSta.Panel2.Controls.Add(Me.txtGarancija)
        Me.pnlSta.Panel2.Controls.Add(Me.lblGarancija)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSifraOpis)
        Me.pnlSta.Panel2.Controls.Add(Me.memoDodatniOpis)
        Me.pnlSta.Panel2.Controls.Add(Me.lblDodatniOpis)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSerBr)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSerBr)
        Me.pnlSta.Panel2.Controls.Add(Me.lblIzlaz)
        Me.pnlSta.Panel2.Controls.Add(Me.txtIzlazPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.txtVPV)
        Me.pnlSta.Panel2.Controls.Add(Me.ceIzlaz)
        Me.pnlSta.Panel2.Controls.Add(Me.ceMPV)
        Me.pnlSta.Panel2.Controls.Add(Me.lblRokTrajanja)
        Me.pnlSta.Panel2.Controls.Add(Me.deRokTrajanja)
        Me.pnlSta.Panel2.Controls.Add(Me.ceVPC)
        Me.pnlSta.Panel2.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPorez)
        Me.pnlSta.Panel2.Controls.Add(Me.lblCijenaBez)
        Me.pnlSta.Panel2.Controls.Add(Me.txtPorezPos)
        Me.pnlSta.Panel2.Controls.Add(Me.txtTarifa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblPorezPos)
        Me.pnlSta.Panel2.Controls.Add(Me.lblTarifa)
        Me.pnlSta.Panel2.Controls.Add(Me.lblCijenaSa)
        Me.pnlSta.Panel2.Controls.Add(Me.txtSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.lblSifra)
        Me.pnlSta.Panel2.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Panel2.Controls.Add(Me.ceMPC)
        Me.pnlSta.Panel2.MinSize = 300
        Me.pnlSta.Panel2.Text = "Panel2"
        Me.pnlSta.Size = New System.Drawing.Size(1111, 673)
        Me.pnlSta.SplitterPosition = 281
        Me.pnlSta.TabIndex = 60
        Me.pnlSta.Text = "SplitContainerControl1"
        Me.pnlSta.Visible = False
        '
        'lblNazivArtikla
        '
        Me.lblNazivArtikla.Location = New System.Drawing.Point(307, 11)
        Me.lblNazivArtikla.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblNazivArtikla.Name = "lblNazivArtikla"
        Me.lblNazivArtikla.Size = New System.Drawing.Size(79, 16)
        Me.lblNazivArtikla.TabIndex = 27
        Me.lblNazivArtikla.Text = "lblNazivArtikla"
        '
        'txtGarancija
        '
        Me.txtGarancija.EnterMoveNextControl = True
        Me.txtGarancija.Location = New System.Drawing.Point(127, 199)
        Me.txtGarancija.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtGarancija.Name = "txtGarancija"
        Me.txtGarancija.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtGarancija.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtGarancija.Properties.MaxLength = 50
        Me.txtGarancija.Size = New System.Drawing.Size(139, 22)
        Me.txtGarancija.TabIndex = 15
        '
        'lblGarancija
        '
        Me.lblGarancija.Location = New System.Drawing.Point(31, 203)
        Me.lblGarancija.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblGarancija.Name = "lblGarancija"
        Me.lblGarancija.Size = New System.Drawing.Size(67, 16)
        Me.lblGarancija.TabIndex = 14
        Me.lblGarancija.Text = "lblGarancija"
        '
        'txtSifraOpis
        '
        Me.txtSifraOpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSifraOpis.EnterMoveNextControl = True
        Me.txtSifraOpis.Location = New System.Drawing.Point(391, 7)
        Me.txtSifraOpis.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSifraOpis.Name = "txtSifraOpis"
        Me.txtSifraOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifraOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifraOpis.Properties.MaxLength = 150
        Me.txtSifraOpis.Size = New System.Drawing.Size(693, 22)
        Me.txtSifraOpis.TabIndex = 2
        '
        'memoDodatniOpis
        '
        Me.memoDodatniOpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.memoDodatniOpis.Location = New System.Drawing.Point(127, 231)
        Me.memoDodatniOpis.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.memoDodatniOpis.MenuManager = Me.MyBarManager
        Me.memoDodatniOpis.Name = "memoDodatniOpis"
        Me.memoDodatniOpis.Size = New System.Drawing.Size(549, 121)
        Me.memoDodatniOpis.TabIndex = 17
        '
        'lblDodatniOpis
        '
        Me.lblDodatniOpis.Location = New System.Drawing.Point(31, 238)
        Me.lblDodatniOpis.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblDodatniOpis.Name = "lblDodatniOpis"
        Me.lblDodatniOpis.Size = New System.Drawing.Size(81, 16)
        Me.lblDodatniOpis.TabIndex = 16
        Me.lblDodatniOpis.Text = "lblDodatniOpis"
        '
        'txtSerBr
        '
        Me.txtSerBr.EnterMoveNextControl = True
        Me.txtSerBr.Location = New System.Drawing.Point(127, 135)
        Me.txtSerBr.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSerBr.Name = "txtSerBr"
        Me.txtSerBr.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSerBr.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSerBr.Properties.MaxLength = 500
        Me.txtSerBr.Size = New System.Drawing.Size(139, 22)
        Me.txtSerBr.TabIndex = 11
        '
        'lblSerBr
        '
        Me.lblSerBr.Location = New System.Drawing.Point(31, 139)
        Me.lblSerBr.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSerBr.Name = "lblSerBr"
        Me.lblSerBr.Size = New System.Drawing.Size(45, 16)
        Me.lblSerBr.TabIndex = 10
        Me.lblSerBr.Text = "lblSerBr"
        '
        'lblIzlaz
        '
        Me.lblIzlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIzlaz.Appearance.Options.UseFont = True
        Me.lblIzlaz.Appearance.Options.UseTextOptions = True
        Me.lblIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblIzlaz.Location = New System.Drawing.Point(31, 43)
        Me.lblIzlaz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblIzlaz.Name = "lblIzlaz"
        Me.lblIzlaz.Size = New System.Drawing.Size(37, 17)
        Me.lblIzlaz.TabIndex = 2
        Me.lblIzlaz.Text = "lblIzlaz"
        '
        'txtIzlazPorez
        '
        Me.txtIzlazPorez.Enabled = False
        Me.txtIzlazPorez.EnterMoveNextControl = True
        Me.txtIzlazPorez.Location = New System.Drawing.Point(922, 279)
        Me.txtIzlazPorez.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtIzlazPorez.Name = "txtIzlazPorez"
        Me.txtIzlazPorez.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIzlazPorez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtIzlazPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtIzlazPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIzlazPorez.Properties.MaxLength = 13
        Me.txtIzlazPorez.Size = New System.Drawing.Size(147, 22)
        Me.txtIzlazPorez.TabIndex = 24
        Me.txtIzlazPorez.TabStop = False
        '
        'txtVPV
        '
        Me.txtVPV.Enabled = False
        Me.txtVPV.EnterMoveNextControl = True
        Me.txtVPV.Location = New System.Drawing.Point(391, 71)
        Me.txtVPV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtVPV.Name = "txtVPV"
        Me.txtVPV.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVPV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVPV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVPV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVPV.Properties.MaxLength = 13
        Me.txtVPV.Size = New System.Drawing.Size(147, 22)
        Me.txtVPV.TabIndex = 6
        Me.txtVPV.TabStop = False
        '
        'ceIzlaz
        '
        Me.ceIzlaz.EnterMoveNextControl = True
        Me.ceIzlaz.Location = New System.Drawing.Point(127, 39)
        Me.ceIzlaz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ceIzlaz.Name = "ceIzlaz"
        Me.ceIzlaz.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIzlaz.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIzlaz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIzlaz.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIzlaz.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIzlaz.Properties.EditFormat.FormatString = "n2"
        Me.ceIzlaz.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIzlaz.Properties.Mask.EditMask = "n2"
        Me.ceIzlaz.Properties.Precision = 2
        Me.ceIzlaz.Size = New System.Drawing.Size(139, 22)
        Me.ceIzlaz.TabIndex = 3
        '
        'ceMPV
        '
        Me.ceMPV.Enabled = False
        Me.ceMPV.EnterMoveNextControl = True
        Me.ceMPV.Location = New System.Drawing.Point(391, 103)
        Me.ceMPV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ceMPV.Name = "ceMPV"
        Me.ceMPV.Properties.Appearance.Options.UseTextOptions = True
        Me.ceMPV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceMPV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMPV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMPV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMPV.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMPV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPV.Properties.EditFormat.FormatString = "n2"
        Me.ceMPV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPV.Properties.Mask.EditMask = "n2"
        Me.ceMPV.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceMPV.Properties.MaxLength = 13
        Me.ceMPV.Properties.Precision = 2
        Me.ceMPV.Size = New System.Drawing.Size(147, 22)
        Me.ceMPV.TabIndex = 9
        Me.ceMPV.TabStop = False
        '
        'lblRokTrajanja
        '
        Me.lblRokTrajanja.Location = New System.Drawing.Point(31, 171)
        Me.lblRokTrajanja.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblRokTrajanja.Name = "lblRokTrajanja"
        Me.lblRokTrajanja.Size = New System.Drawing.Size(83, 16)
        Me.lblRokTrajanja.TabIndex = 12
        Me.lblRokTrajanja.Text = "lblRokTrajanja"
        '
        'deRokTrajanja
        '
        Me.deRokTrajanja.EditValue = Nothing
        Me.deRokTrajanja.EnterMoveNextControl = True
        Me.deRokTrajanja.Location = New System.Drawing.Point(127, 167)
        Me.deRokTrajanja.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.deRokTrajanja.Name = "deRokTrajanja"
        Me.deRokTrajanja.Properties.Appearance.Options.UseTextOptions = True
        Me.deRokTrajanja.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deRokTrajanja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deRokTrajanja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deRokTrajanja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deRokTrajanja.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deRokTrajanja.Properties.Mask.EditMask = ""
        Me.deRokTrajanja.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deRokTrajanja.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deRokTrajanja.Properties.NullDate = New Date(1939, 7, 7, 17, 6, 51, 0)
        Me.deRokTrajanja.Size = New System.Drawing.Size(139, 22)
        Me.deRokTrajanja.TabIndex = 13
        '
        'ceVPC
        '
        Me.ceVPC.EnterMoveNextControl = True
        Me.ceVPC.Location = New System.Drawing.Point(127, 71)
        Me.ceVPC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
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
        Me.ceVPC.Size = New System.Drawing.Size(139, 22)
        Me.ceVPC.TabIndex = 5
        '
        'btnSnimiSta
        '
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.DropDownControl = Me.PopupStavke
        Me.btnSnimiSta.Location = New System.Drawing.Point(868, 337)
        Me.btnSnimiSta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(120, 39)
        Me.btnSnimiSta.TabIndex = 18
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
        Me.txtPorez.Location = New System.Drawing.Point(776, 279)
        Me.txtPorez.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPorez.Name = "txtPorez"
        Me.txtPorez.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorez.Properties.MaxLength = 13
        Me.txtPorez.Size = New System.Drawing.Size(139, 22)
        Me.txtPorez.TabIndex = 23
        Me.txtPorez.TabStop = False
        '
        'lblPorez
        '
        Me.lblPorez.Location = New System.Drawing.Point(726, 283)
        Me.lblPorez.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblPorez.Name = "lblPorez"
        Me.lblPorez.Size = New System.Drawing.Size(45, 16)
        Me.lblPorez.TabIndex = 22
        Me.lblPorez.Text = "lblPorez"
        '
        'lblCijenaBez
        '
        Me.lblCijenaBez.Location = New System.Drawing.Point(31, 75)
        Me.lblCijenaBez.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblCijenaBez.Name = "lblCijenaBez"
        Me.lblCijenaBez.Size = New System.Drawing.Size(69, 16)
        Me.lblCijenaBez.TabIndex = 4
        Me.lblCijenaBez.Text = "lblCijenaBez"
        '
        'txtPorezPos
        '
        Me.txtPorezPos.Enabled = False
        Me.txtPorezPos.EnterMoveNextControl = True
        Me.txtPorezPos.Location = New System.Drawing.Point(964, 245)
        Me.txtPorezPos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPorezPos.Name = "txtPorezPos"
        Me.txtPorezPos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorezPos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorezPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorezPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorezPos.Properties.MaxLength = 13
        Me.txtPorezPos.Size = New System.Drawing.Size(105, 22)
        Me.txtPorezPos.TabIndex = 21
        Me.txtPorezPos.TabStop = False
        '
        'txtTarifa
        '
        Me.txtTarifa.Enabled = False
        Me.txtTarifa.EnterMoveNextControl = True
        Me.txtTarifa.Location = New System.Drawing.Point(964, 213)
        Me.txtTarifa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTarifa.Name = "txtTarifa"
        Me.txtTarifa.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTarifa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTarifa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTarifa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTarifa.Properties.MaxLength = 13
        Me.txtTarifa.Size = New System.Drawing.Size(105, 22)
        Me.txtTarifa.TabIndex = 19
        Me.txtTarifa.TabStop = False
        '
        'lblPorezPos
        '
        Me.lblPorezPos.Location = New System.Drawing.Point(758, 249)
        Me.lblPorezPos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblPorezPos.Name = "lblPorezPos"
        Me.lblPorezPos.Size = New System.Drawing.Size(65, 16)
        Me.lblPorezPos.TabIndex = 20
        Me.lblPorezPos.Text = "lblPorezPos"
        '
        'lblTarifa
        '
        Me.lblTarifa.Location = New System.Drawing.Point(758, 217)
        Me.lblTarifa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTarifa.Name = "lblTarifa"
        Me.lblTarifa.Size = New System.Drawing.Size(47, 16)
        Me.lblTarifa.TabIndex = 18
        Me.lblTarifa.Text = "lblTarifa"
        '
        'lblCijenaSa
        '
        Me.lblCijenaSa.Location = New System.Drawing.Point(31, 106)
        Me.lblCijenaSa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblCijenaSa.Name = "lblCijenaSa"
        Me.lblCijenaSa.Size = New System.Drawing.Size(64, 16)
        Me.lblCijenaSa.TabIndex = 7
        Me.lblCijenaSa.Text = "lblCijenaSa"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(127, 7)
        Me.txtSifra.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.MaxLength = 13
        Me.txtSifra.Size = New System.Drawing.Size(139, 22)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(31, 11)
        Me.lblSifra.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(40, 16)
        Me.lblSifra.TabIndex = 0
        Me.lblSifra.Text = "lblSifra"
        '
        'btnOtkaziSta
        '
        Me.btnOtkaziSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSta.Location = New System.Drawing.Point(995, 337)
        Me.btnOtkaziSta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnOtkaziSta.Name = "btnOtkaziSta"
        Me.btnOtkaziSta.Size = New System.Drawing.Size(105, 39)
        Me.btnOtkaziSta.TabIndex = 19
        Me.btnOtkaziSta.Text = "btnOtkaziSta"
        '
        'ceMPC
        '
        Me.ceMPC.EnterMoveNextControl = True
        Me.ceMPC.Location = New System.Drawing.Point(127, 103)
        Me.ceMPC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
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
        Me.ceMPC.Size = New System.Drawing.Size(139, 22)
        Me.ceMPC.TabIndex = 8
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(887, 15)
        Me.btnNovoZaglavlje.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(120, 39)
        Me.btnNovoZaglavlje.TabIndex = 18
        Me.btnNovoZaglavlje.Text = "novo zaglavlje"
        '
        'pnlZag
        '
        Me.pnlZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZag.Controls.Add(Me.MRUPodVD)
        Me.pnlZag.Controls.Add(Me.deDatumOtpreme)
        Me.pnlZag.Controls.Add(Me.lblDatumOtpreme)
        Me.pnlZag.Controls.Add(Me.txtOtpremnica)
        Me.pnlZag.Controls.Add(Me.lblOtpremnica)
        Me.pnlZag.Controls.Add(Me.deDPO)
        Me.pnlZag.Controls.Add(Me.lblDPO)
        Me.pnlZag.Controls.Add(Me.cboVrstaReversa)
        Me.pnlZag.Controls.Add(Me.lblVrstaReversa)
        Me.pnlZag.Controls.Add(Me.lbnOvlasteniServis)
        Me.pnlZag.Controls.Add(Me.txtOvlasteniServis)
        Me.pnlZag.Controls.Add(Me.lblOvlasteniServis)
        Me.pnlZag.Controls.Add(Me.txtPrimalacOpis)
        Me.pnlZag.Controls.Add(Me.txtPrimalac)
        Me.pnlZag.Controls.Add(Me.lblPrimalac)
        Me.pnlZag.Controls.Add(Me.lbnKupac)
        Me.pnlZag.Controls.Add(Me.txtKupac)
        Me.pnlZag.Controls.Add(Me.lblKupac)
        Me.pnlZag.Controls.Add(Me.lblNapomena2)
        Me.pnlZag.Controls.Add(Me.txtNapomena2)
        Me.pnlZag.Controls.Add(Me.gcIsporuke)
        Me.pnlZag.Controls.Add(Me.lblPodVD)
        Me.pnlZag.Controls.Add(Me.lbnObrJed)
        Me.pnlZag.Controls.Add(Me.txtObrJed)
        Me.pnlZag.Controls.Add(Me.lblObrJed)
        Me.pnlZag.Controls.Add(Me.lblNapomena)
        Me.pnlZag.Controls.Add(Me.txtNapomena)
        Me.pnlZag.Controls.Add(Me.lblDatum)
        Me.pnlZag.Controls.Add(Me.deDatum)
        Me.pnlZag.Controls.Add(Me.txtBroj)
        Me.pnlZag.Controls.Add(Me.lblBroj)
        Me.pnlZag.Controls.Add(Me.btnOtkaziZag)
        Me.pnlZag.Controls.Add(Me.btnSnimiZag)
        Me.pnlZag.Location = New System.Drawing.Point(1062, 25)
        Me.pnlZag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.Size = New System.Drawing.Size(1111, 666)
        Me.pnlZag.TabIndex = 65
        Me.pnlZag.Visible = False
        '
        'MRUPodVD
        '
        Me.MRUPodVD.EnterMoveNextControl = True
        Me.MRUPodVD.Location = New System.Drawing.Point(167, 396)
        Me.MRUPodVD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MRUPodVD.MenuManager = Me.MyBarManager
        Me.MRUPodVD.Name = "MRUPodVD"
        Me.MRUPodVD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MRUPodVD.Size = New System.Drawing.Size(302, 22)
        Me.MRUPodVD.TabIndex = 18
        '
        'deDatumOtpreme
        '
        Me.deDatumOtpreme.EditValue = Nothing
        Me.deDatumOtpreme.EnterMoveNextControl = True
        Me.deDatumOtpreme.Location = New System.Drawing.Point(167, 492)
        Me.deDatumOtpreme.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.deDatumOtpreme.Name = "deDatumOtpreme"
        Me.deDatumOtpreme.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumOtpreme.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumOtpreme.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumOtpreme.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumOtpreme.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumOtpreme.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumOtpreme.Properties.Mask.EditMask = ""
        Me.deDatumOtpreme.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumOtpreme.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumOtpreme.Properties.NullDate = New Date(1939, 7, 7, 17, 3, 2, 0)
        Me.deDatumOtpreme.Size = New System.Drawing.Size(150, 22)
        Me.deDatumOtpreme.TabIndex = 25
        '
        'lblDatumOtpreme
        '
        Me.lblDatumOtpreme.Location = New System.Drawing.Point(29, 496)
        Me.lblDatumOtpreme.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblDatumOtpreme.Name = "lblDatumOtpreme"
        Me.lblDatumOtpreme.Size = New System.Drawing.Size(14, 16)
        Me.lblDatumOtpreme.TabIndex = 24
        Me.lblDatumOtpreme.Text = "od"
        '
        'txtOtpremnica
        '
        Me.txtOtpremnica.EnterMoveNextControl = True
        Me.txtOtpremnica.Location = New System.Drawing.Point(167, 524)
        Me.txtOtpremnica.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtOtpremnica.Name = "txtOtpremnica"
        Me.txtOtpremnica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOtpremnica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOtpremnica.Properties.MaxLength = 100
        Me.txtOtpremnica.Size = New System.Drawing.Size(150, 22)
        Me.txtOtpremnica.TabIndex = 27
        '
        'lblOtpremnica
        '
        Me.lblOtpremnica.Location = New System.Drawing.Point(29, 528)
        Me.lblOtpremnica.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblOtpremnica.Name = "lblOtpremnica"
        Me.lblOtpremnica.Size = New System.Drawing.Size(79, 16)
        Me.lblOtpremnica.TabIndex = 26
        Me.lblOtpremnica.Text = "lblOtpremnica"
        '
        'deDPO
        '
        Me.deDPO.EditValue = Nothing
        Me.deDPO.EnterMoveNextControl = True
        Me.deDPO.Location = New System.Drawing.Point(167, 556)
        Me.deDPO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.deDPO.Name = "deDPO"
        Me.deDPO.Properties.Appearance.Options.UseTextOptions = True
        Me.deDPO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDPO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDPO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDPO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDPO.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDPO.Properties.Mask.EditMask = ""
        Me.deDPO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDPO.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDPO.Properties.NullDate = New Date(1939, 7, 7, 17, 2, 48, 0)
        Me.deDPO.Size = New System.Drawing.Size(150, 22)
        Me.deDPO.TabIndex = 29
        '
        'lblDPO
        '
        Me.lblDPO.Location = New System.Drawing.Point(29, 559)
        Me.lblDPO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Size = New System.Drawing.Size(37, 16)
        Me.lblDPO.TabIndex = 28
        Me.lblDPO.Text = "lblDPO"
        '
        'cboVrstaReversa
        '
        Me.cboVrstaReversa.EnterMoveNextControl = True
        Me.cboVrstaReversa.Location = New System.Drawing.Point(167, 460)
        Me.cboVrstaReversa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboVrstaReversa.Name = "cboVrstaReversa"
        Me.cboVrstaReversa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrstaReversa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrstaReversa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrstaReversa.Properties.DropDownRows = 12
        Me.cboVrstaReversa.Properties.ImmediatePopup = True
        Me.cboVrstaReversa.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboVrstaReversa.Size = New System.Drawing.Size(302, 22)
        Me.cboVrstaReversa.TabIndex = 23
        '
        'lblVrstaReversa
        '
        Me.lblVrstaReversa.Location = New System.Drawing.Point(29, 464)
        Me.lblVrstaReversa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblVrstaReversa.Name = "lblVrstaReversa"
        Me.lblVrstaReversa.Size = New System.Drawing.Size(89, 16)
        Me.lblVrstaReversa.TabIndex = 22
        Me.lblVrstaReversa.Text = "lblVrstaReversa"
        '
        'lbnOvlasteniServis
        '
        Me.lbnOvlasteniServis.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnOvlasteniServis.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbnOvlasteniServis.Appearance.Options.UseFont = True
        Me.lbnOvlasteniServis.Appearance.Options.UseForeColor = True
        Me.lbnOvlasteniServis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnOvlasteniServis.Location = New System.Drawing.Point(334, 431)
        Me.lbnOvlasteniServis.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbnOvlasteniServis.Name = "lbnOvlasteniServis"
        Me.lbnOvlasteniServis.Size = New System.Drawing.Size(109, 17)
        Me.lbnOvlasteniServis.TabIndex = 21
        Me.lbnOvlasteniServis.Text = "lbnOvlasteniServis"
        '
        'txtOvlasteniServis
        '
        Me.txtOvlasteniServis.EnterMoveNextControl = True
        Me.txtOvlasteniServis.Location = New System.Drawing.Point(167, 428)
        Me.txtOvlasteniServis.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtOvlasteniServis.Name = "txtOvlasteniServis"
        Me.txtOvlasteniServis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOvlasteniServis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOvlasteniServis.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtOvlasteniServis.Properties.MaxLength = 13
        Me.txtOvlasteniServis.Size = New System.Drawing.Size(150, 22)
        Me.txtOvlasteniServis.TabIndex = 20
        '
        'lblOvlasteniServis
        '
        Me.lblOvlasteniServis.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOvlasteniServis.Appearance.Options.UseFont = True
        Me.lblOvlasteniServis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOvlasteniServis.Location = New System.Drawing.Point(29, 432)
        Me.lblOvlasteniServis.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblOvlasteniServis.Name = "lblOvlasteniServis"
        Me.lblOvlasteniServis.Size = New System.Drawing.Size(103, 17)
        Me.lblOvlasteniServis.TabIndex = 19
        Me.lblOvlasteniServis.Text = "lblOvlasteniServis"
        '
        'txtPrimalacOpis
        '
        Me.txtPrimalacOpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrimalacOpis.EnterMoveNextControl = True
        Me.txtPrimalacOpis.Location = New System.Drawing.Point(324, 87)
        Me.txtPrimalacOpis.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPrimalacOpis.Name = "txtPrimalacOpis"
        Me.txtPrimalacOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPrimalacOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPrimalacOpis.Properties.MaxLength = 500
        Me.txtPrimalacOpis.Size = New System.Drawing.Size(730, 90)
        Me.txtPrimalacOpis.TabIndex = 9
        '
        'txtPrimalac
        '
        Me.txtPrimalac.EnterMoveNextControl = True
        Me.txtPrimalac.Location = New System.Drawing.Point(167, 86)
        Me.txtPrimalac.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPrimalac.Name = "txtPrimalac"
        Me.txtPrimalac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPrimalac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPrimalac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPrimalac.Properties.MaxLength = 13
        Me.txtPrimalac.Size = New System.Drawing.Size(150, 22)
        Me.txtPrimalac.TabIndex = 8
        '
        'lblPrimalac
        '
        Me.lblPrimalac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrimalac.Appearance.Options.UseFont = True
        Me.lblPrimalac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrimalac.Location = New System.Drawing.Point(29, 90)
        Me.lblPrimalac.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblPrimalac.Name = "lblPrimalac"
        Me.lblPrimalac.Size = New System.Drawing.Size(62, 17)
        Me.lblPrimalac.TabIndex = 7
        Me.lblPrimalac.Text = "lblPrimalac"
        '
        'lbnKupac
        '
        Me.lbnKupac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKupac.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbnKupac.Appearance.Options.UseFont = True
        Me.lbnKupac.Appearance.Options.UseForeColor = True
        Me.lbnKupac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKupac.Location = New System.Drawing.Point(334, 58)
        Me.lbnKupac.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbnKupac.Name = "lbnKupac"
        Me.lbnKupac.Size = New System.Drawing.Size(56, 17)
        Me.lbnKupac.TabIndex = 6
        Me.lbnKupac.Text = "lbnKupac"
        '
        'txtKupac
        '
        Me.txtKupac.EnterMoveNextControl = True
        Me.txtKupac.Location = New System.Drawing.Point(167, 54)
        Me.txtKupac.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKupac.Name = "txtKupac"
        Me.txtKupac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKupac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKupac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKupac.Properties.MaxLength = 13
        Me.txtKupac.Size = New System.Drawing.Size(150, 22)
        Me.txtKupac.TabIndex = 5
        '
        'lblKupac
        '
        Me.lblKupac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKupac.Appearance.Options.UseFont = True
        Me.lblKupac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKupac.Location = New System.Drawing.Point(29, 58)
        Me.lblKupac.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblKupac.Name = "lblKupac"
        Me.lblKupac.Size = New System.Drawing.Size(50, 17)
        Me.lblKupac.TabIndex = 4
        Me.lblKupac.Text = "lblKupac"
        '
        'lblNapomena2
        '
        Me.lblNapomena2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.lblNapomena2.Appearance.Options.UseFont = True
        Me.lblNapomena2.Appearance.Options.UseForeColor = True
        Me.lblNapomena2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena2.Location = New System.Drawing.Point(29, 277)
        Me.lblNapomena2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblNapomena2.Name = "lblNapomena2"
        Me.lblNapomena2.Size = New System.Drawing.Size(86, 17)
        Me.lblNapomena2.TabIndex = 12
        Me.lblNapomena2.Text = "lblNapomena2"
        '
        'txtNapomena2
        '
        Me.txtNapomena2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena2.EnterMoveNextControl = True
        Me.txtNapomena2.Location = New System.Drawing.Point(167, 274)
        Me.txtNapomena2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNapomena2.Name = "txtNapomena2"
        Me.txtNapomena2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena2.Properties.MaxLength = 2000
        Me.txtNapomena2.Size = New System.Drawing.Size(888, 82)
        Me.txtNapomena2.TabIndex = 13
        '
        'gcIsporuke
        '
        Me.gcIsporuke.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcIsporuke.Controls.Add(Me.txtBrojIsporuke)
        Me.gcIsporuke.Controls.Add(Me.lblBrojIsporuke)
        Me.gcIsporuke.Controls.Add(Me.cboStatusIsporuke)
        Me.gcIsporuke.Controls.Add(Me.lblStatusIsporuke)
        Me.gcIsporuke.Controls.Add(Me.ceBesplatnaIsporuka)
        Me.gcIsporuke.Controls.Add(Me.cboNacinIsporuke)
        Me.gcIsporuke.Controls.Add(Me.lblNacinIsporuke)
        Me.gcIsporuke.Location = New System.Drawing.Point(516, 478)
        Me.gcIsporuke.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcIsporuke.Name = "gcIsporuke"
        Me.gcIsporuke.Size = New System.Drawing.Size(539, 128)
        Me.gcIsporuke.TabIndex = 30
        Me.gcIsporuke.TabStop = True
        Me.gcIsporuke.Text = "gcIsporuke"
        '
        'txtBrojIsporuke
        '
        Me.txtBrojIsporuke.EnterMoveNextControl = True
        Me.txtBrojIsporuke.Location = New System.Drawing.Point(160, 97)
        Me.txtBrojIsporuke.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBrojIsporuke.Name = "txtBrojIsporuke"
        Me.txtBrojIsporuke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojIsporuke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojIsporuke.Properties.MaxLength = 8
        Me.txtBrojIsporuke.Size = New System.Drawing.Size(185, 22)
        Me.txtBrojIsporuke.TabIndex = 6
        '
        'lblBrojIsporuke
        '
        Me.lblBrojIsporuke.Location = New System.Drawing.Point(22, 101)
        Me.lblBrojIsporuke.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBrojIsporuke.Name = "lblBrojIsporuke"
        Me.lblBrojIsporuke.Size = New System.Drawing.Size(85, 16)
        Me.lblBrojIsporuke.TabIndex = 5
        Me.lblBrojIsporuke.Text = "lblBrojIsporuke"
        '
        'cboStatusIsporuke
        '
        Me.cboStatusIsporuke.EnterMoveNextControl = True
        Me.cboStatusIsporuke.Location = New System.Drawing.Point(160, 65)
        Me.cboStatusIsporuke.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboStatusIsporuke.Name = "cboStatusIsporuke"
        Me.cboStatusIsporuke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboStatusIsporuke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboStatusIsporuke.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatusIsporuke.Properties.DropDownRows = 5
        Me.cboStatusIsporuke.Properties.ImmediatePopup = True
        Me.cboStatusIsporuke.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStatusIsporuke.Size = New System.Drawing.Size(185, 22)
        Me.cboStatusIsporuke.TabIndex = 4
        '
        'lblStatusIsporuke
        '
        Me.lblStatusIsporuke.Location = New System.Drawing.Point(22, 69)
        Me.lblStatusIsporuke.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblStatusIsporuke.Name = "lblStatusIsporuke"
        Me.lblStatusIsporuke.Size = New System.Drawing.Size(98, 16)
        Me.lblStatusIsporuke.TabIndex = 3
        Me.lblStatusIsporuke.Text = "lblStatusIsporuke"
        '
        'ceBesplatnaIsporuka
        '
        Me.ceBesplatnaIsporuka.EnterMoveNextControl = True
        Me.ceBesplatnaIsporuka.Location = New System.Drawing.Point(381, 33)
        Me.ceBesplatnaIsporuka.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ceBesplatnaIsporuka.Name = "ceBesplatnaIsporuka"
        Me.ceBesplatnaIsporuka.Properties.Caption = "ceBesplatnaIsporuka"
        Me.ceBesplatnaIsporuka.Size = New System.Drawing.Size(147, 24)
        Me.ceBesplatnaIsporuka.TabIndex = 2
        '
        'cboNacinIsporuke
        '
        Me.cboNacinIsporuke.EnterMoveNextControl = True
        Me.cboNacinIsporuke.Location = New System.Drawing.Point(160, 33)
        Me.cboNacinIsporuke.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboNacinIsporuke.Name = "cboNacinIsporuke"
        Me.cboNacinIsporuke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboNacinIsporuke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboNacinIsporuke.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboNacinIsporuke.Properties.DropDownRows = 12
        Me.cboNacinIsporuke.Properties.ImmediatePopup = True
        Me.cboNacinIsporuke.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboNacinIsporuke.Size = New System.Drawing.Size(185, 22)
        Me.cboNacinIsporuke.TabIndex = 1
        '
        'lblNacinIsporuke
        '
        Me.lblNacinIsporuke.Location = New System.Drawing.Point(22, 37)
        Me.lblNacinIsporuke.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblNacinIsporuke.Name = "lblNacinIsporuke"
        Me.lblNacinIsporuke.Size = New System.Drawing.Size(93, 16)
        Me.lblNacinIsporuke.TabIndex = 0
        Me.lblNacinIsporuke.Text = "lblNacinIsporuke"
        '
        'lblPodVD
        '
        Me.lblPodVD.Location = New System.Drawing.Point(29, 400)
        Me.lblPodVD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblPodVD.Name = "lblPodVD"
        Me.lblPodVD.Size = New System.Drawing.Size(50, 16)
        Me.lblPodVD.TabIndex = 17
        Me.lblPodVD.Text = "lblPodVD"
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(334, 368)
        Me.lbnObrJed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(57, 16)
        Me.lbnObrJed.TabIndex = 16
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(167, 364)
        Me.txtObrJed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.MaxLength = 30
        Me.txtObrJed.Size = New System.Drawing.Size(150, 22)
        Me.txtObrJed.TabIndex = 15
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(29, 368)
        Me.lblObrJed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(56, 17)
        Me.lblObrJed.TabIndex = 14
        Me.lblObrJed.Text = "lblObrJed"
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Appearance.Options.UseForeColor = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(29, 187)
        Me.lblNapomena.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(78, 17)
        Me.lblNapomena.TabIndex = 10
        Me.lblNapomena.Text = "lblNapomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(167, 185)
        Me.txtNapomena.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(888, 82)
        Me.txtNapomena.TabIndex = 11
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(334, 26)
        Me.lblDatum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(50, 16)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(468, 22)
        Me.deDatum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 10, 40, 0)
        Me.deDatum.Size = New System.Drawing.Size(162, 22)
        Me.deDatum.TabIndex = 3
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(167, 22)
        Me.txtBroj.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(150, 22)
        Me.txtBroj.TabIndex = 1
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(29, 26)
        Me.lblBroj.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(36, 16)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(987, 618)
        Me.btnOtkaziZag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(105, 37)
        Me.btnOtkaziZag.TabIndex = 32
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(875, 618)
        Me.btnSnimiZag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(105, 37)
        Me.btnSnimiZag.TabIndex = 31
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'ToolTipController1
        '
        Me.ToolTipController1.ToolTipStyle = DevExpress.Utils.ToolTipStyle.Windows7
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(629, 663)
        Me.btnKnjizi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(120, 39)
        Me.btnKnjizi.TabIndex = 58
        Me.btnKnjizi.Text = "btnKnjizi"
        '
        'ReversiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1141, 708)
        Me.Controls.Add(Me.btnKnjizi)
        Me.Controls.Add(Me.pnlSta)
        Me.Controls.Add(Me.pnlZag)
        Me.Controls.Add(Me.btnNovoZaglavlje)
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
        Me.IconOptions.Icon = CType(resources.GetObject("ReversiForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(980, 602)
        Me.Name = "ReversiForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "reversiForm"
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
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyBarManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSta.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.Panel2.ResumeLayout(False)
        Me.pnlSta.Panel2.PerformLayout()
        CType(Me.pnlSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSta.ResumeLayout(False)
        CType(Me.txtGarancija.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifraOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoDodatniOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIzlazPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVPV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIzlaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRokTrajanja.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRokTrajanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupStavke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlZag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZag.ResumeLayout(False)
        Me.pnlZag.PerformLayout()
        CType(Me.MRUPodVD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOtpreme.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOtpreme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtpremnica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrstaReversa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOvlasteniServis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimalacOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimalac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcIsporuke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcIsporuke.ResumeLayout(False)
        Me.gcIsporuke.PerformLayout()
        CType(Me.txtBrojIsporuke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatusIsporuke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBesplatnaIsporuka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNacinIsporuke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
