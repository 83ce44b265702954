Partial Class CRMForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CRMForm))
        Me.GCPartneri = New DevExpress.XtraGrid.GridControl()
        Me.cm_Partneri = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_Partneri_UlazDob = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Partneri_ProdKup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Partneri_Kartica_Dobavljaca = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Partneri_Kartica_Kupaca = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Partneri_Email_Kartica_Dobavljaca = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Partneri_Email_Kartica_Kupca = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Partneri_Kolone = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Partneri_Novi = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Partneri_Izmjeni = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Partneri_Printaj_Listu = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVPartneri = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSAL_KUP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSAL_DOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_FAX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_EMAIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_ULICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_JIB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_WEB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_BANKARACUN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_ZIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_MOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_DIREKTOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_KONTAKTOSOBA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CardView = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.crdP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_FAX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_MOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdDrzavaPartnera = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PDVKNJIGAKIF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PDVKNJIGAKUF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_USISTEMUPDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_UPOZORENJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ULICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ZIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_PIB_LK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_JIB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.crdP_ISZABRANJENEFAKTURE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SCC = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GCJournal = New DevExpress.XtraGrid.GridControl()
        Me.cm_journal = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_journal_printaj = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_journal_email = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_journal_printajlistu = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVJournal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cojRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cojRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cojRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cojVDNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cojFV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cojVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cojMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cojVD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CardView1 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCKontakti = New DevExpress.XtraGrid.GridControl()
        Me.cm_kontakti = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_kontakti_Dodaj = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_konkatki_razduzi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_kontakti_kolone = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_kontakti_novi = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_kontakti_izmjeni = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_kontakti_printaj = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_kontakti_slobodni = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVKontakti = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cokP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cokP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cokP_TEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cokP_FAX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cokP_EMAIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cokP_MOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cokCENTRALA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cokP_RADNOMJESTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cokP_ODJEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CardView2 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCTasks = New DevExpress.XtraGrid.GridControl()
        Me.cm_Tasks = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_Tasks_Novi = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Tasks_Korespodencija = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Tasks_Sastanci = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Tasks_Zadaci = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Tasks_Dokumenti = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Tasks_Kampanje = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Tasks_Proizvodi = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Tasks_Zabiljeske = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmTaskCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Tasks_Izmjeni = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Tasks_Brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Tasks_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Tasks_EMail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Tasks_UlaziDob = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Tasks_ProdajaKup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Tasks_DM_Prikazi = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Tasks_DM_Brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.GVTasks = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cotCRM_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cotDocFlag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.REP_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.IL = New System.Windows.Forms.ImageList(Me.components)
        Me.cotTIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cotVR_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cotCRM_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cotCRM_SERBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cotCRM_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cotCRM_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cotUSERNAME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cotSTATUSNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cotCRM_OTACID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cotCRM_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cotP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CardView3 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn64 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn68 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn69 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn70 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn71 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn72 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn73 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PCL_Tasks = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PCL_Partneri = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PCL_Kontakti = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PCL_Journal = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm_Partneri.SuspendLayout()
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel1.SuspendLayout()
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCC.Panel2.SuspendLayout()
        Me.SCC.SuspendLayout()
        CType(Me.GCJournal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm_journal.SuspendLayout()
        CType(Me.GVJournal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm_kontakti.SuspendLayout()
        CType(Me.GVKontakti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm_Tasks.SuspendLayout()
        CType(Me.GVTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REP_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCPartneri
        '
        Me.GCPartneri.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPartneri.ContextMenuStrip = Me.cm_Partneri
        Me.GCPartneri.Location = New System.Drawing.Point(12, 12)
        Me.GCPartneri.MainView = Me.GVPartneri
        Me.GCPartneri.Name = "GCPartneri"
        Me.GCPartneri.Size = New System.Drawing.Size(1040, 190)
        Me.GCPartneri.TabIndex = 1
        Me.GCPartneri.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPartneri, Me.CardView})
        '
        'cm_Partneri
        '
        Me.cm_Partneri.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_Partneri_UlazDob, Me.cm_Partneri_ProdKup, Me.ToolStripMenuItem1, Me.cm_Partneri_Kartica_Dobavljaca, Me.cm_Partneri_Kartica_Kupaca, Me.ToolStripMenuItem5, Me.cm_Partneri_Email_Kartica_Dobavljaca, Me.cm_Partneri_Email_Kartica_Kupca, Me.ToolStripMenuItem6, Me.cm_Partneri_Kolone, Me.ToolStripMenuItem7, Me.cm_Partneri_Novi, Me.cm_Partneri_Izmjeni, Me.ToolStripMenuItem8, Me.cm_Partneri_Printaj_Listu})
        Me.cm_Partneri.Name = "cm_Partneri"
        Me.cm_Partneri.Size = New System.Drawing.Size(276, 254)
        '
        'cm_Partneri_UlazDob
        '
        Me.cm_Partneri_UlazDob.Image = CType(resources.GetObject("cm_Partneri_UlazDob.Image"), System.Drawing.Image)
        Me.cm_Partneri_UlazDob.Name = "cm_Partneri_UlazDob"
        Me.cm_Partneri_UlazDob.Size = New System.Drawing.Size(275, 22)
        Me.cm_Partneri_UlazDob.Text = "cm_Partneri_UlazDob"
        '
        'cm_Partneri_ProdKup
        '
        Me.cm_Partneri_ProdKup.Image = CType(resources.GetObject("cm_Partneri_ProdKup.Image"), System.Drawing.Image)
        Me.cm_Partneri_ProdKup.Name = "cm_Partneri_ProdKup"
        Me.cm_Partneri_ProdKup.Size = New System.Drawing.Size(275, 22)
        Me.cm_Partneri_ProdKup.Text = "cm_Partneri_ProdKup"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(272, 6)
        '
        'cm_Partneri_Kartica_Dobavljaca
        '
        Me.cm_Partneri_Kartica_Dobavljaca.Image = CType(resources.GetObject("cm_Partneri_Kartica_Dobavljaca.Image"), System.Drawing.Image)
        Me.cm_Partneri_Kartica_Dobavljaca.Name = "cm_Partneri_Kartica_Dobavljaca"
        Me.cm_Partneri_Kartica_Dobavljaca.Size = New System.Drawing.Size(275, 22)
        Me.cm_Partneri_Kartica_Dobavljaca.Text = "cm_Partneri_Kartica_Dobavljaca"
        '
        'cm_Partneri_Kartica_Kupaca
        '
        Me.cm_Partneri_Kartica_Kupaca.Image = CType(resources.GetObject("cm_Partneri_Kartica_Kupaca.Image"), System.Drawing.Image)
        Me.cm_Partneri_Kartica_Kupaca.Name = "cm_Partneri_Kartica_Kupaca"
        Me.cm_Partneri_Kartica_Kupaca.Size = New System.Drawing.Size(275, 22)
        Me.cm_Partneri_Kartica_Kupaca.Text = "cm_Partneri_Kartica_Kupaca"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(272, 6)
        '
        'cm_Partneri_Email_Kartica_Dobavljaca
        '
        Me.cm_Partneri_Email_Kartica_Dobavljaca.Image = CType(resources.GetObject("cm_Partneri_Email_Kartica_Dobavljaca.Image"), System.Drawing.Image)
        Me.cm_Partneri_Email_Kartica_Dobavljaca.Name = "cm_Partneri_Email_Kartica_Dobavljaca"
        Me.cm_Partneri_Email_Kartica_Dobavljaca.Size = New System.Drawing.Size(275, 22)
        Me.cm_Partneri_Email_Kartica_Dobavljaca.Text = "cm_Partneri_Email_Kartica_Dobavljaca"
        '
        'cm_Partneri_Email_Kartica_Kupca
        '
        Me.cm_Partneri_Email_Kartica_Kupca.Image = CType(resources.GetObject("cm_Partneri_Email_Kartica_Kupca.Image"), System.Drawing.Image)
        Me.cm_Partneri_Email_Kartica_Kupca.Name = "cm_Partneri_Email_Kartica_Kupca"
        Me.cm_Partneri_Email_Kartica_Kupca.Size = New System.Drawing.Size(275, 22)
        Me.cm_Partneri_Email_Kartica_Kupca.Text = "cm_Partneri_Email_Kartica_Kupca"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(272, 6)
        '
        'cm_Partneri_Kolone
        '
        Me.cm_Partneri_Kolone.Name = "cm_Partneri_Kolone"
        Me.cm_Partneri_Kolone.Size = New System.Drawing.Size(275, 22)
        Me.cm_Partneri_Kolone.Text = "cm_Partneri_Kolone"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(272, 6)
        '
        'cm_Partneri_Novi
        '
        Me.cm_Partneri_Novi.Image = CType(resources.GetObject("cm_Partneri_Novi.Image"), System.Drawing.Image)
        Me.cm_Partneri_Novi.Name = "cm_Partneri_Novi"
        Me.cm_Partneri_Novi.Size = New System.Drawing.Size(275, 22)
        Me.cm_Partneri_Novi.Text = "cm_Partneri_Novi"
        '
        'cm_Partneri_Izmjeni
        '
        Me.cm_Partneri_Izmjeni.Image = CType(resources.GetObject("cm_Partneri_Izmjeni.Image"), System.Drawing.Image)
        Me.cm_Partneri_Izmjeni.Name = "cm_Partneri_Izmjeni"
        Me.cm_Partneri_Izmjeni.Size = New System.Drawing.Size(275, 22)
        Me.cm_Partneri_Izmjeni.Text = "cm_Partneri_Izmjeni"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(272, 6)
        '
        'cm_Partneri_Printaj_Listu
        '
        Me.cm_Partneri_Printaj_Listu.Image = CType(resources.GetObject("cm_Partneri_Printaj_Listu.Image"), System.Drawing.Image)
        Me.cm_Partneri_Printaj_Listu.Name = "cm_Partneri_Printaj_Listu"
        Me.cm_Partneri_Printaj_Listu.Size = New System.Drawing.Size(275, 22)
        Me.cm_Partneri_Printaj_Listu.Text = "cm_Partneri_Printaj_Listu"
        '
        'GVPartneri
        '
        Me.GVPartneri.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_SIFRA, Me.colP_NAZIV, Me.colSAL_KUP, Me.colSAL_DOB, Me.colP_TEL, Me.colP_FAX, Me.colP_EMAIL, Me.colP_ULICA, Me.colG_GRADIME, Me.colP_JIB, Me.colP_WEB, Me.colP_BANKARACUN, Me.colP_TIPNAZIV, Me.colP_ZIP, Me.colP_MOB, Me.colP_DIREKTOR, Me.colP_KONTAKTOSOBA, Me.colP_NAPOMENA, Me.colOJ_NAZIV, Me.colP_TIPPARTNERA})
        Me.GVPartneri.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVPartneri.GridControl = Me.GCPartneri
        Me.GVPartneri.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_TIP", Nothing, "", 0), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_GRADID", Nothing, "", 0)})
        Me.GVPartneri.Name = "GVPartneri"
        Me.GVPartneri.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVPartneri.OptionsLayout.StoreAllOptions = True
        Me.GVPartneri.OptionsLayout.StoreAppearance = True
        Me.GVPartneri.OptionsNavigation.UseTabKey = False
        Me.GVPartneri.OptionsView.ColumnAutoWidth = False
        Me.GVPartneri.OptionsView.ShowAutoFilterRow = True
        Me.GVPartneri.OptionsView.ShowGroupPanel = False
        Me.GVPartneri.OptionsView.ShowIndicator = False
        '
        'colP_SIFRA
        '
        Me.colP_SIFRA.FieldName = "P_SIFRA"
        Me.colP_SIFRA.Name = "colP_SIFRA"
        Me.colP_SIFRA.OptionsColumn.AllowEdit = False
        Me.colP_SIFRA.OptionsColumn.AllowFocus = False
        Me.colP_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_SIFRA.Visible = True
        Me.colP_SIFRA.VisibleIndex = 0
        Me.colP_SIFRA.Width = 60
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 1
        Me.colP_NAZIV.Width = 100
        '
        'colSAL_KUP
        '
        Me.colSAL_KUP.Caption = "sal kup"
        Me.colSAL_KUP.FieldName = "SAL_KUP"
        Me.colSAL_KUP.Name = "colSAL_KUP"
        Me.colSAL_KUP.OptionsColumn.AllowEdit = False
        Me.colSAL_KUP.OptionsColumn.AllowFocus = False
        Me.colSAL_KUP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSAL_KUP.Visible = True
        Me.colSAL_KUP.VisibleIndex = 2
        Me.colSAL_KUP.Width = 70
        '
        'colSAL_DOB
        '
        Me.colSAL_DOB.Caption = "sal dob"
        Me.colSAL_DOB.FieldName = "SAL_DOB"
        Me.colSAL_DOB.Name = "colSAL_DOB"
        Me.colSAL_DOB.OptionsColumn.AllowEdit = False
        Me.colSAL_DOB.OptionsColumn.AllowFocus = False
        Me.colSAL_DOB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSAL_DOB.Visible = True
        Me.colSAL_DOB.VisibleIndex = 3
        Me.colSAL_DOB.Width = 70
        '
        'colP_TEL
        '
        Me.colP_TEL.FieldName = "P_TEL"
        Me.colP_TEL.Name = "colP_TEL"
        Me.colP_TEL.OptionsColumn.AllowEdit = False
        Me.colP_TEL.OptionsColumn.AllowFocus = False
        Me.colP_TEL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_TEL.Visible = True
        Me.colP_TEL.VisibleIndex = 4
        Me.colP_TEL.Width = 60
        '
        'colP_FAX
        '
        Me.colP_FAX.FieldName = "P_FAX"
        Me.colP_FAX.Name = "colP_FAX"
        Me.colP_FAX.OptionsColumn.AllowEdit = False
        Me.colP_FAX.OptionsColumn.AllowFocus = False
        Me.colP_FAX.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_FAX.Visible = True
        Me.colP_FAX.VisibleIndex = 5
        Me.colP_FAX.Width = 60
        '
        'colP_EMAIL
        '
        Me.colP_EMAIL.FieldName = "P_EMAIL"
        Me.colP_EMAIL.Name = "colP_EMAIL"
        Me.colP_EMAIL.OptionsColumn.AllowEdit = False
        Me.colP_EMAIL.OptionsColumn.AllowFocus = False
        Me.colP_EMAIL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_EMAIL.Visible = True
        Me.colP_EMAIL.VisibleIndex = 6
        Me.colP_EMAIL.Width = 60
        '
        'colP_ULICA
        '
        Me.colP_ULICA.FieldName = "P_ULICA"
        Me.colP_ULICA.Name = "colP_ULICA"
        Me.colP_ULICA.OptionsColumn.AllowEdit = False
        Me.colP_ULICA.OptionsColumn.AllowFocus = False
        Me.colP_ULICA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_ULICA.Visible = True
        Me.colP_ULICA.VisibleIndex = 7
        Me.colP_ULICA.Width = 100
        '
        'colG_GRADIME
        '
        Me.colG_GRADIME.FieldName = "G_GRADIME"
        Me.colG_GRADIME.Name = "colG_GRADIME"
        Me.colG_GRADIME.OptionsColumn.AllowEdit = False
        Me.colG_GRADIME.OptionsColumn.AllowFocus = False
        Me.colG_GRADIME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colG_GRADIME.Visible = True
        Me.colG_GRADIME.VisibleIndex = 8
        Me.colG_GRADIME.Width = 80
        '
        'colP_JIB
        '
        Me.colP_JIB.FieldName = "P_JIB"
        Me.colP_JIB.Name = "colP_JIB"
        Me.colP_JIB.OptionsColumn.AllowEdit = False
        Me.colP_JIB.OptionsColumn.AllowFocus = False
        Me.colP_JIB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_JIB.Visible = True
        Me.colP_JIB.VisibleIndex = 9
        Me.colP_JIB.Width = 60
        '
        'colP_WEB
        '
        Me.colP_WEB.FieldName = "P_WEB"
        Me.colP_WEB.Name = "colP_WEB"
        Me.colP_WEB.OptionsColumn.AllowEdit = False
        Me.colP_WEB.OptionsColumn.AllowFocus = False
        Me.colP_WEB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_WEB.Visible = True
        Me.colP_WEB.VisibleIndex = 10
        Me.colP_WEB.Width = 80
        '
        'colP_BANKARACUN
        '
        Me.colP_BANKARACUN.FieldName = "P_BANKARACUN"
        Me.colP_BANKARACUN.Name = "colP_BANKARACUN"
        Me.colP_BANKARACUN.OptionsColumn.AllowEdit = False
        Me.colP_BANKARACUN.OptionsColumn.AllowFocus = False
        Me.colP_BANKARACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_BANKARACUN.Visible = True
        Me.colP_BANKARACUN.VisibleIndex = 11
        Me.colP_BANKARACUN.Width = 80
        '
        'colP_TIPNAZIV
        '
        Me.colP_TIPNAZIV.FieldName = "P_TIPNAZIV"
        Me.colP_TIPNAZIV.Name = "colP_TIPNAZIV"
        Me.colP_TIPNAZIV.OptionsColumn.AllowEdit = False
        Me.colP_TIPNAZIV.OptionsColumn.AllowFocus = False
        Me.colP_TIPNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_TIPNAZIV.Visible = True
        Me.colP_TIPNAZIV.VisibleIndex = 12
        Me.colP_TIPNAZIV.Width = 60
        '
        'colP_ZIP
        '
        Me.colP_ZIP.FieldName = "P_ZIP"
        Me.colP_ZIP.Name = "colP_ZIP"
        Me.colP_ZIP.OptionsColumn.AllowEdit = False
        Me.colP_ZIP.OptionsColumn.AllowFocus = False
        Me.colP_ZIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_ZIP.Visible = True
        Me.colP_ZIP.VisibleIndex = 13
        Me.colP_ZIP.Width = 60
        '
        'colP_MOB
        '
        Me.colP_MOB.FieldName = "P_MOB"
        Me.colP_MOB.Name = "colP_MOB"
        Me.colP_MOB.OptionsColumn.AllowEdit = False
        Me.colP_MOB.OptionsColumn.AllowFocus = False
        Me.colP_MOB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_MOB.Visible = True
        Me.colP_MOB.VisibleIndex = 14
        Me.colP_MOB.Width = 60
        '
        'colP_DIREKTOR
        '
        Me.colP_DIREKTOR.FieldName = "P_DIREKTOR"
        Me.colP_DIREKTOR.Name = "colP_DIREKTOR"
        Me.colP_DIREKTOR.OptionsColumn.AllowEdit = False
        Me.colP_DIREKTOR.OptionsColumn.AllowFocus = False
        Me.colP_DIREKTOR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_DIREKTOR.Visible = True
        Me.colP_DIREKTOR.VisibleIndex = 15
        Me.colP_DIREKTOR.Width = 70
        '
        'colP_KONTAKTOSOBA
        '
        Me.colP_KONTAKTOSOBA.FieldName = "P_KONTAKTOSOBA"
        Me.colP_KONTAKTOSOBA.Name = "colP_KONTAKTOSOBA"
        Me.colP_KONTAKTOSOBA.OptionsColumn.AllowEdit = False
        Me.colP_KONTAKTOSOBA.OptionsColumn.AllowFocus = False
        Me.colP_KONTAKTOSOBA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_KONTAKTOSOBA.Visible = True
        Me.colP_KONTAKTOSOBA.VisibleIndex = 16
        Me.colP_KONTAKTOSOBA.Width = 70
        '
        'colP_NAPOMENA
        '
        Me.colP_NAPOMENA.Caption = "napooo"
        Me.colP_NAPOMENA.FieldName = "P_NAPOMENA"
        Me.colP_NAPOMENA.Name = "colP_NAPOMENA"
        Me.colP_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colP_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colP_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_NAPOMENA.Visible = True
        Me.colP_NAPOMENA.VisibleIndex = 17
        Me.colP_NAPOMENA.Width = 100
        '
        'colOJ_NAZIV
        '
        Me.colOJ_NAZIV.FieldName = "OJ_NAZIV"
        Me.colOJ_NAZIV.Name = "colOJ_NAZIV"
        Me.colOJ_NAZIV.OptionsColumn.AllowEdit = False
        Me.colOJ_NAZIV.OptionsColumn.AllowFocus = False
        Me.colOJ_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOJ_NAZIV.Visible = True
        Me.colOJ_NAZIV.VisibleIndex = 18
        Me.colOJ_NAZIV.Width = 80
        '
        'colP_TIPPARTNERA
        '
        Me.colP_TIPPARTNERA.FieldName = "P_TIPPARTNERA"
        Me.colP_TIPPARTNERA.Name = "colP_TIPPARTNERA"
        Me.colP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.colP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.colP_TIPPARTNERA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_TIPPARTNERA.Visible = True
        Me.colP_TIPPARTNERA.VisibleIndex = 19
        Me.colP_TIPPARTNERA.Width = 80
        '
        'CardView
        '
        Me.CardView.CardCaptionFormat = "{2}"
        Me.CardView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.crdP_SIFRA, Me.crdP_NAZIV, Me.crdG_GRADIME, Me.crdP_TEL, Me.crdP_FAX, Me.crdP_MOB, Me.crdP_TIP, Me.crdP_TIPNAZIV, Me.crdP_TIPPARTNERA, Me.crdDrzavaPartnera, Me.crdP_PDVKNJIGAKIF, Me.crdP_PDVKNJIGAKUF, Me.crdP_USISTEMUPDV, Me.crdP_UPOZORENJE, Me.crdP_ULICA, Me.crdP_ZIP, Me.crdP_PIB_LK, Me.crdP_JIB, Me.crdP_ISZABRANJENEFAKTURE})
        Me.CardView.GridControl = Me.GCPartneri
        Me.CardView.Name = "CardView"
        Me.CardView.OptionsBehavior.AllowExpandCollapse = False
        Me.CardView.OptionsBehavior.Editable = False
        Me.CardView.OptionsBehavior.FieldAutoHeight = True
        Me.CardView.OptionsView.ShowCardExpandButton = False
        Me.CardView.OptionsView.ShowQuickCustomizeButton = False
        Me.CardView.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'crdP_SIFRA
        '
        Me.crdP_SIFRA.FieldName = "P_SIFRA"
        Me.crdP_SIFRA.Name = "crdP_SIFRA"
        Me.crdP_SIFRA.OptionsColumn.AllowEdit = False
        Me.crdP_SIFRA.OptionsColumn.AllowFocus = False
        Me.crdP_SIFRA.Visible = True
        Me.crdP_SIFRA.VisibleIndex = 0
        '
        'crdP_NAZIV
        '
        Me.crdP_NAZIV.FieldName = "P_NAZIV"
        Me.crdP_NAZIV.Name = "crdP_NAZIV"
        Me.crdP_NAZIV.OptionsColumn.AllowEdit = False
        Me.crdP_NAZIV.OptionsColumn.AllowFocus = False
        Me.crdP_NAZIV.Visible = True
        Me.crdP_NAZIV.VisibleIndex = 1
        '
        'crdG_GRADIME
        '
        Me.crdG_GRADIME.FieldName = "G_GRADIME"
        Me.crdG_GRADIME.Name = "crdG_GRADIME"
        Me.crdG_GRADIME.OptionsColumn.AllowEdit = False
        Me.crdG_GRADIME.OptionsColumn.AllowFocus = False
        Me.crdG_GRADIME.Visible = True
        Me.crdG_GRADIME.VisibleIndex = 2
        '
        'crdP_TEL
        '
        Me.crdP_TEL.FieldName = "P_TEL"
        Me.crdP_TEL.Name = "crdP_TEL"
        Me.crdP_TEL.OptionsColumn.AllowEdit = False
        Me.crdP_TEL.OptionsColumn.AllowFocus = False
        Me.crdP_TEL.Visible = True
        Me.crdP_TEL.VisibleIndex = 3
        '
        'crdP_FAX
        '
        Me.crdP_FAX.FieldName = "P_FAX"
        Me.crdP_FAX.Name = "crdP_FAX"
        Me.crdP_FAX.OptionsColumn.AllowEdit = False
        Me.crdP_FAX.OptionsColumn.AllowFocus = False
        Me.crdP_FAX.Visible = True
        Me.crdP_FAX.VisibleIndex = 4
        '
        'crdP_MOB
        '
        Me.crdP_MOB.FieldName = "P_MOB"
        Me.crdP_MOB.Name = "crdP_MOB"
        Me.crdP_MOB.OptionsColumn.AllowEdit = False
        Me.crdP_MOB.OptionsColumn.AllowFocus = False
        Me.crdP_MOB.Visible = True
        Me.crdP_MOB.VisibleIndex = 5
        '
        'crdP_TIP
        '
        Me.crdP_TIP.FieldName = "P_TIP"
        Me.crdP_TIP.Name = "crdP_TIP"
        Me.crdP_TIP.OptionsColumn.AllowEdit = False
        Me.crdP_TIP.OptionsColumn.AllowFocus = False
        '
        'crdP_TIPNAZIV
        '
        Me.crdP_TIPNAZIV.FieldName = "P_TIPNAZIV"
        Me.crdP_TIPNAZIV.Name = "crdP_TIPNAZIV"
        Me.crdP_TIPNAZIV.Visible = True
        Me.crdP_TIPNAZIV.VisibleIndex = 6
        '
        'crdP_TIPPARTNERA
        '
        Me.crdP_TIPPARTNERA.FieldName = "P_TIPPARTNERA"
        Me.crdP_TIPPARTNERA.Name = "crdP_TIPPARTNERA"
        Me.crdP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.crdP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.crdP_TIPPARTNERA.Visible = True
        Me.crdP_TIPPARTNERA.VisibleIndex = 7
        '
        'crdDrzavaPartnera
        '
        Me.crdDrzavaPartnera.FieldName = "DrzavaPartnera"
        Me.crdDrzavaPartnera.Name = "crdDrzavaPartnera"
        Me.crdDrzavaPartnera.OptionsColumn.AllowEdit = False
        Me.crdDrzavaPartnera.OptionsColumn.AllowFocus = False
        Me.crdDrzavaPartnera.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PDVKNJIGAKIF
        '
        Me.crdP_PDVKNJIGAKIF.FieldName = "P_PDVKNJIGAKIF"
        Me.crdP_PDVKNJIGAKIF.Name = "crdP_PDVKNJIGAKIF"
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.AllowEdit = False
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.AllowFocus = False
        Me.crdP_PDVKNJIGAKIF.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PDVKNJIGAKUF
        '
        Me.crdP_PDVKNJIGAKUF.FieldName = "P_PDVKNJIGAKUF"
        Me.crdP_PDVKNJIGAKUF.Name = "crdP_PDVKNJIGAKUF"
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.AllowEdit = False
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.AllowFocus = False
        Me.crdP_PDVKNJIGAKUF.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_USISTEMUPDV
        '
        Me.crdP_USISTEMUPDV.FieldName = "P_USISTEMUPDV"
        Me.crdP_USISTEMUPDV.Name = "crdP_USISTEMUPDV"
        Me.crdP_USISTEMUPDV.OptionsColumn.AllowEdit = False
        Me.crdP_USISTEMUPDV.OptionsColumn.AllowFocus = False
        Me.crdP_USISTEMUPDV.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_UPOZORENJE
        '
        Me.crdP_UPOZORENJE.FieldName = "P_UPOZORENJE"
        Me.crdP_UPOZORENJE.Name = "crdP_UPOZORENJE"
        Me.crdP_UPOZORENJE.OptionsColumn.AllowEdit = False
        Me.crdP_UPOZORENJE.OptionsColumn.AllowFocus = False
        Me.crdP_UPOZORENJE.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ULICA
        '
        Me.crdP_ULICA.FieldName = "P_ULICA"
        Me.crdP_ULICA.Name = "crdP_ULICA"
        Me.crdP_ULICA.OptionsColumn.AllowEdit = False
        Me.crdP_ULICA.OptionsColumn.AllowFocus = False
        Me.crdP_ULICA.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ZIP
        '
        Me.crdP_ZIP.FieldName = "P_ZIP"
        Me.crdP_ZIP.Name = "crdP_ZIP"
        Me.crdP_ZIP.OptionsColumn.AllowEdit = False
        Me.crdP_ZIP.OptionsColumn.AllowFocus = False
        Me.crdP_ZIP.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_PIB_LK
        '
        Me.crdP_PIB_LK.FieldName = "P_PIB_LK"
        Me.crdP_PIB_LK.Name = "crdP_PIB_LK"
        Me.crdP_PIB_LK.OptionsColumn.AllowEdit = False
        Me.crdP_PIB_LK.OptionsColumn.AllowFocus = False
        Me.crdP_PIB_LK.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_JIB
        '
        Me.crdP_JIB.FieldName = "P_JIB"
        Me.crdP_JIB.Name = "crdP_JIB"
        Me.crdP_JIB.OptionsColumn.AllowEdit = False
        Me.crdP_JIB.OptionsColumn.AllowFocus = False
        Me.crdP_JIB.OptionsColumn.ShowInCustomizationForm = False
        '
        'crdP_ISZABRANJENEFAKTURE
        '
        Me.crdP_ISZABRANJENEFAKTURE.FieldName = "P_ISZABRANJENEFAKTURE"
        Me.crdP_ISZABRANJENEFAKTURE.Name = "crdP_ISZABRANJENEFAKTURE"
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.AllowEdit = False
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.AllowFocus = False
        Me.crdP_ISZABRANJENEFAKTURE.OptionsColumn.ShowInCustomizationForm = False
        '
        'SCC
        '
        Me.SCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SCC.Location = New System.Drawing.Point(12, 209)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.GCJournal)
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.GCKontakti)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.Size = New System.Drawing.Size(1040, 170)
        Me.SCC.SplitterPosition = 511
        Me.SCC.TabIndex = 2
        Me.SCC.Text = "SplitContainerControl1"
        '
        'GCJournal
        '
        Me.GCJournal.ContextMenuStrip = Me.cm_journal
        Me.GCJournal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCJournal.Location = New System.Drawing.Point(0, 0)
        Me.GCJournal.MainView = Me.GVJournal
        Me.GCJournal.Name = "GCJournal"
        Me.GCJournal.Size = New System.Drawing.Size(511, 170)
        Me.GCJournal.TabIndex = 2
        Me.GCJournal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVJournal, Me.CardView1})
        '
        'cm_journal
        '
        Me.cm_journal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_journal_printaj, Me.cm_journal_email, Me.ToolStripMenuItem13, Me.cm_journal_printajlistu})
        Me.cm_journal.Name = "cm_journal"
        Me.cm_journal.Size = New System.Drawing.Size(195, 76)
        Me.cm_journal.Text = "cm_journal"
        '
        'cm_journal_printaj
        '
        Me.cm_journal_printaj.Image = CType(resources.GetObject("cm_journal_printaj.Image"), System.Drawing.Image)
        Me.cm_journal_printaj.Name = "cm_journal_printaj"
        Me.cm_journal_printaj.Size = New System.Drawing.Size(194, 22)
        Me.cm_journal_printaj.Text = "cm_journal_printaj"
        '
        'cm_journal_email
        '
        Me.cm_journal_email.Image = CType(resources.GetObject("cm_journal_email.Image"), System.Drawing.Image)
        Me.cm_journal_email.Name = "cm_journal_email"
        Me.cm_journal_email.Size = New System.Drawing.Size(194, 22)
        Me.cm_journal_email.Text = "cm_journal_email"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(191, 6)
        '
        'cm_journal_printajlistu
        '
        Me.cm_journal_printajlistu.Image = CType(resources.GetObject("cm_journal_printajlistu.Image"), System.Drawing.Image)
        Me.cm_journal_printajlistu.Name = "cm_journal_printajlistu"
        Me.cm_journal_printajlistu.Size = New System.Drawing.Size(194, 22)
        Me.cm_journal_printajlistu.Text = "cm_journal_printajlistu"
        '
        'GVJournal
        '
        Me.GVJournal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.cojRMZ_ID, Me.cojRMZ_DOK, Me.cojRMZ_DATDOK, Me.cojVDNAZIV, Me.cojFV, Me.cojVPV, Me.cojMPV, Me.cojVD})
        Me.GVJournal.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVJournal.GridControl = Me.GCJournal
        Me.GVJournal.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_TIP", Nothing, "", 0), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_GRADID", Nothing, "", 0)})
        Me.GVJournal.Name = "GVJournal"
        Me.GVJournal.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVJournal.OptionsLayout.StoreAllOptions = True
        Me.GVJournal.OptionsLayout.StoreAppearance = True
        Me.GVJournal.OptionsNavigation.UseTabKey = False
        Me.GVJournal.OptionsView.ShowAutoFilterRow = True
        Me.GVJournal.OptionsView.ShowGroupPanel = False
        Me.GVJournal.OptionsView.ShowIndicator = False
        '
        'cojRMZ_ID
        '
        Me.cojRMZ_ID.Caption = "id"
        Me.cojRMZ_ID.FieldName = "RMZ_ID"
        Me.cojRMZ_ID.Name = "cojRMZ_ID"
        Me.cojRMZ_ID.OptionsColumn.AllowEdit = False
        Me.cojRMZ_ID.OptionsColumn.AllowFocus = False
        Me.cojRMZ_ID.Width = 60
        '
        'cojRMZ_DOK
        '
        Me.cojRMZ_DOK.Caption = "dok"
        Me.cojRMZ_DOK.FieldName = "RMZ_DOK"
        Me.cojRMZ_DOK.Name = "cojRMZ_DOK"
        Me.cojRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.cojRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.cojRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.cojRMZ_DOK.Visible = True
        Me.cojRMZ_DOK.VisibleIndex = 0
        Me.cojRMZ_DOK.Width = 100
        '
        'cojRMZ_DATDOK
        '
        Me.cojRMZ_DATDOK.Caption = "dat dok"
        Me.cojRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.cojRMZ_DATDOK.Name = "cojRMZ_DATDOK"
        Me.cojRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.cojRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.cojRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cojRMZ_DATDOK.Visible = True
        Me.cojRMZ_DATDOK.VisibleIndex = 1
        Me.cojRMZ_DATDOK.Width = 70
        '
        'cojVDNAZIV
        '
        Me.cojVDNAZIV.Caption = "vd naziv"
        Me.cojVDNAZIV.FieldName = "VDNAZIV"
        Me.cojVDNAZIV.Name = "cojVDNAZIV"
        Me.cojVDNAZIV.OptionsColumn.AllowEdit = False
        Me.cojVDNAZIV.OptionsColumn.AllowFocus = False
        Me.cojVDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cojVDNAZIV.Visible = True
        Me.cojVDNAZIV.VisibleIndex = 2
        Me.cojVDNAZIV.Width = 70
        '
        'cojFV
        '
        Me.cojFV.Caption = "fv"
        Me.cojFV.DisplayFormat.FormatString = "n2"
        Me.cojFV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cojFV.FieldName = "FV"
        Me.cojFV.Name = "cojFV"
        Me.cojFV.OptionsColumn.AllowEdit = False
        Me.cojFV.OptionsColumn.AllowFocus = False
        Me.cojFV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cojFV.Visible = True
        Me.cojFV.VisibleIndex = 3
        Me.cojFV.Width = 60
        '
        'cojVPV
        '
        Me.cojVPV.Caption = "vpv"
        Me.cojVPV.DisplayFormat.FormatString = "n2"
        Me.cojVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cojVPV.FieldName = "VPV"
        Me.cojVPV.Name = "cojVPV"
        Me.cojVPV.OptionsColumn.AllowEdit = False
        Me.cojVPV.OptionsColumn.AllowFocus = False
        Me.cojVPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cojVPV.Visible = True
        Me.cojVPV.VisibleIndex = 4
        Me.cojVPV.Width = 60
        '
        'cojMPV
        '
        Me.cojMPV.Caption = "mpv"
        Me.cojMPV.DisplayFormat.FormatString = "n2"
        Me.cojMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cojMPV.FieldName = "MPV"
        Me.cojMPV.Name = "cojMPV"
        Me.cojMPV.OptionsColumn.AllowEdit = False
        Me.cojMPV.OptionsColumn.AllowFocus = False
        Me.cojMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.EndsWith
        Me.cojMPV.Visible = True
        Me.cojMPV.VisibleIndex = 5
        '
        'cojVD
        '
        Me.cojVD.Caption = "vd"
        Me.cojVD.FieldName = "RMZ_VD"
        Me.cojVD.Name = "cojVD"
        '
        'CardView1
        '
        Me.CardView1.CardCaptionFormat = "{2}"
        Me.CardView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39})
        Me.CardView1.GridControl = Me.GCJournal
        Me.CardView1.Name = "CardView1"
        Me.CardView1.OptionsBehavior.AllowExpandCollapse = False
        Me.CardView1.OptionsBehavior.Editable = False
        Me.CardView1.OptionsBehavior.FieldAutoHeight = True
        Me.CardView1.OptionsView.ShowCardExpandButton = False
        Me.CardView1.OptionsView.ShowQuickCustomizeButton = False
        Me.CardView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn21
        '
        Me.GridColumn21.FieldName = "P_SIFRA"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.OptionsColumn.AllowFocus = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 0
        '
        'GridColumn22
        '
        Me.GridColumn22.FieldName = "P_NAZIV"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.OptionsColumn.AllowFocus = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 1
        '
        'GridColumn23
        '
        Me.GridColumn23.FieldName = "G_GRADIME"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.OptionsColumn.AllowFocus = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 2
        '
        'GridColumn24
        '
        Me.GridColumn24.FieldName = "P_TEL"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.OptionsColumn.AllowFocus = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 3
        '
        'GridColumn25
        '
        Me.GridColumn25.FieldName = "P_FAX"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.OptionsColumn.AllowFocus = False
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 4
        '
        'GridColumn26
        '
        Me.GridColumn26.FieldName = "P_MOB"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.OptionsColumn.AllowFocus = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 5
        '
        'GridColumn27
        '
        Me.GridColumn27.FieldName = "P_TIP"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.OptionsColumn.AllowFocus = False
        '
        'GridColumn28
        '
        Me.GridColumn28.FieldName = "P_TIPNAZIV"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 6
        '
        'GridColumn29
        '
        Me.GridColumn29.FieldName = "P_TIPPARTNERA"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.OptionsColumn.AllowFocus = False
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 7
        '
        'GridColumn30
        '
        Me.GridColumn30.FieldName = "DrzavaPartnera"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.OptionsColumn.AllowFocus = False
        Me.GridColumn30.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn31
        '
        Me.GridColumn31.FieldName = "P_PDVKNJIGAKIF"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.OptionsColumn.AllowFocus = False
        Me.GridColumn31.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn32
        '
        Me.GridColumn32.FieldName = "P_PDVKNJIGAKUF"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.OptionsColumn.AllowFocus = False
        Me.GridColumn32.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn33
        '
        Me.GridColumn33.FieldName = "P_USISTEMUPDV"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.OptionsColumn.AllowFocus = False
        Me.GridColumn33.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn34
        '
        Me.GridColumn34.FieldName = "P_UPOZORENJE"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.OptionsColumn.AllowFocus = False
        Me.GridColumn34.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn35
        '
        Me.GridColumn35.FieldName = "P_ULICA"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        Me.GridColumn35.OptionsColumn.AllowFocus = False
        Me.GridColumn35.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn36
        '
        Me.GridColumn36.FieldName = "P_ZIP"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        Me.GridColumn36.OptionsColumn.AllowFocus = False
        Me.GridColumn36.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn37
        '
        Me.GridColumn37.FieldName = "P_PIB_LK"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.AllowEdit = False
        Me.GridColumn37.OptionsColumn.AllowFocus = False
        Me.GridColumn37.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn38
        '
        Me.GridColumn38.FieldName = "P_JIB"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.OptionsColumn.AllowEdit = False
        Me.GridColumn38.OptionsColumn.AllowFocus = False
        Me.GridColumn38.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn39
        '
        Me.GridColumn39.FieldName = "P_ISZABRANJENEFAKTURE"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.OptionsColumn.AllowEdit = False
        Me.GridColumn39.OptionsColumn.AllowFocus = False
        Me.GridColumn39.OptionsColumn.ShowInCustomizationForm = False
        '
        'GCKontakti
        '
        Me.GCKontakti.ContextMenuStrip = Me.cm_kontakti
        Me.GCKontakti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCKontakti.Location = New System.Drawing.Point(0, 0)
        Me.GCKontakti.MainView = Me.GVKontakti
        Me.GCKontakti.Name = "GCKontakti"
        Me.GCKontakti.Size = New System.Drawing.Size(519, 170)
        Me.GCKontakti.TabIndex = 3
        Me.GCKontakti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVKontakti, Me.CardView2})
        '
        'cm_kontakti
        '
        Me.cm_kontakti.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_kontakti_Dodaj, Me.cm_konkatki_razduzi, Me.ToolStripMenuItem9, Me.cm_kontakti_kolone, Me.ToolStripMenuItem10, Me.cm_kontakti_novi, Me.cm_kontakti_izmjeni, Me.ToolStripMenuItem11, Me.cm_kontakti_printaj, Me.ToolStripMenuItem12, Me.cm_kontakti_slobodni})
        Me.cm_kontakti.Name = "cm_kontakti"
        Me.cm_kontakti.Size = New System.Drawing.Size(191, 182)
        Me.cm_kontakti.Text = "cm_kontakti"
        '
        'cm_kontakti_Dodaj
        '
        Me.cm_kontakti_Dodaj.Image = CType(resources.GetObject("cm_kontakti_Dodaj.Image"), System.Drawing.Image)
        Me.cm_kontakti_Dodaj.Name = "cm_kontakti_Dodaj"
        Me.cm_kontakti_Dodaj.Size = New System.Drawing.Size(190, 22)
        Me.cm_kontakti_Dodaj.Text = "cm_kontakti_Dodaj"
        '
        'cm_konkatki_razduzi
        '
        Me.cm_konkatki_razduzi.Image = CType(resources.GetObject("cm_konkatki_razduzi.Image"), System.Drawing.Image)
        Me.cm_konkatki_razduzi.Name = "cm_konkatki_razduzi"
        Me.cm_konkatki_razduzi.Size = New System.Drawing.Size(190, 22)
        Me.cm_konkatki_razduzi.Text = "cm_konkatki_razduzi"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(187, 6)
        '
        'cm_kontakti_kolone
        '
        Me.cm_kontakti_kolone.Name = "cm_kontakti_kolone"
        Me.cm_kontakti_kolone.Size = New System.Drawing.Size(190, 22)
        Me.cm_kontakti_kolone.Text = "cm_kontakti_kolone"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(187, 6)
        '
        'cm_kontakti_novi
        '
        Me.cm_kontakti_novi.Image = CType(resources.GetObject("cm_kontakti_novi.Image"), System.Drawing.Image)
        Me.cm_kontakti_novi.Name = "cm_kontakti_novi"
        Me.cm_kontakti_novi.Size = New System.Drawing.Size(190, 22)
        Me.cm_kontakti_novi.Text = "cm_kontakti_novi"
        '
        'cm_kontakti_izmjeni
        '
        Me.cm_kontakti_izmjeni.Image = CType(resources.GetObject("cm_kontakti_izmjeni.Image"), System.Drawing.Image)
        Me.cm_kontakti_izmjeni.Name = "cm_kontakti_izmjeni"
        Me.cm_kontakti_izmjeni.Size = New System.Drawing.Size(190, 22)
        Me.cm_kontakti_izmjeni.Text = "cm_kontakti_izmjeni"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(187, 6)
        '
        'cm_kontakti_printaj
        '
        Me.cm_kontakti_printaj.Image = CType(resources.GetObject("cm_kontakti_printaj.Image"), System.Drawing.Image)
        Me.cm_kontakti_printaj.Name = "cm_kontakti_printaj"
        Me.cm_kontakti_printaj.Size = New System.Drawing.Size(190, 22)
        Me.cm_kontakti_printaj.Text = "cm_kontakti_printaj"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(187, 6)
        '
        'cm_kontakti_slobodni
        '
        Me.cm_kontakti_slobodni.Image = CType(resources.GetObject("cm_kontakti_slobodni.Image"), System.Drawing.Image)
        Me.cm_kontakti_slobodni.Name = "cm_kontakti_slobodni"
        Me.cm_kontakti_slobodni.Size = New System.Drawing.Size(190, 22)
        Me.cm_kontakti_slobodni.Text = "cm_kontakti_slobodni"
        '
        'GVKontakti
        '
        Me.GVKontakti.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.cokP_SIFRA, Me.cokP_NAZIV, Me.cokP_TEL, Me.cokP_FAX, Me.cokP_EMAIL, Me.cokP_MOB, Me.cokCENTRALA, Me.cokP_RADNOMJESTO, Me.cokP_ODJEL})
        Me.GVKontakti.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVKontakti.GridControl = Me.GCKontakti
        Me.GVKontakti.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_TIP", Nothing, "", 0), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_GRADID", Nothing, "", 0)})
        Me.GVKontakti.Name = "GVKontakti"
        Me.GVKontakti.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVKontakti.OptionsLayout.StoreAllOptions = True
        Me.GVKontakti.OptionsLayout.StoreAppearance = True
        Me.GVKontakti.OptionsNavigation.UseTabKey = False
        Me.GVKontakti.OptionsView.ShowAutoFilterRow = True
        Me.GVKontakti.OptionsView.ShowGroupPanel = False
        Me.GVKontakti.OptionsView.ShowIndicator = False
        '
        'cokP_SIFRA
        '
        Me.cokP_SIFRA.Caption = "sifra"
        Me.cokP_SIFRA.FieldName = "P_SIFRA"
        Me.cokP_SIFRA.Name = "cokP_SIFRA"
        Me.cokP_SIFRA.OptionsColumn.AllowEdit = False
        Me.cokP_SIFRA.OptionsColumn.AllowFocus = False
        Me.cokP_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cokP_SIFRA.Visible = True
        Me.cokP_SIFRA.VisibleIndex = 0
        Me.cokP_SIFRA.Width = 60
        '
        'cokP_NAZIV
        '
        Me.cokP_NAZIV.Caption = "naziv"
        Me.cokP_NAZIV.FieldName = "P_NAZIV"
        Me.cokP_NAZIV.Name = "cokP_NAZIV"
        Me.cokP_NAZIV.OptionsColumn.AllowEdit = False
        Me.cokP_NAZIV.OptionsColumn.AllowFocus = False
        Me.cokP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.cokP_NAZIV.Visible = True
        Me.cokP_NAZIV.VisibleIndex = 1
        Me.cokP_NAZIV.Width = 100
        '
        'cokP_TEL
        '
        Me.cokP_TEL.Caption = "tel"
        Me.cokP_TEL.FieldName = "P_TEL"
        Me.cokP_TEL.Name = "cokP_TEL"
        Me.cokP_TEL.OptionsColumn.AllowEdit = False
        Me.cokP_TEL.OptionsColumn.AllowFocus = False
        Me.cokP_TEL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cokP_TEL.Visible = True
        Me.cokP_TEL.VisibleIndex = 2
        Me.cokP_TEL.Width = 70
        '
        'cokP_FAX
        '
        Me.cokP_FAX.Caption = "fax"
        Me.cokP_FAX.FieldName = "P_FAX"
        Me.cokP_FAX.Name = "cokP_FAX"
        Me.cokP_FAX.OptionsColumn.AllowEdit = False
        Me.cokP_FAX.OptionsColumn.AllowFocus = False
        Me.cokP_FAX.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cokP_FAX.Visible = True
        Me.cokP_FAX.VisibleIndex = 3
        Me.cokP_FAX.Width = 70
        '
        'cokP_EMAIL
        '
        Me.cokP_EMAIL.Caption = "email"
        Me.cokP_EMAIL.FieldName = "P_EMAIL"
        Me.cokP_EMAIL.Name = "cokP_EMAIL"
        Me.cokP_EMAIL.OptionsColumn.AllowEdit = False
        Me.cokP_EMAIL.OptionsColumn.AllowFocus = False
        Me.cokP_EMAIL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cokP_EMAIL.Visible = True
        Me.cokP_EMAIL.VisibleIndex = 4
        Me.cokP_EMAIL.Width = 60
        '
        'cokP_MOB
        '
        Me.cokP_MOB.Caption = "mob"
        Me.cokP_MOB.FieldName = "P_MOB"
        Me.cokP_MOB.Name = "cokP_MOB"
        Me.cokP_MOB.OptionsColumn.AllowEdit = False
        Me.cokP_MOB.OptionsColumn.AllowFocus = False
        Me.cokP_MOB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cokP_MOB.Visible = True
        Me.cokP_MOB.VisibleIndex = 5
        Me.cokP_MOB.Width = 60
        '
        'cokCENTRALA
        '
        Me.cokCENTRALA.Caption = "centrala"
        Me.cokCENTRALA.FieldName = "CENTRALA"
        Me.cokCENTRALA.Name = "cokCENTRALA"
        Me.cokCENTRALA.OptionsColumn.AllowEdit = False
        Me.cokCENTRALA.OptionsColumn.AllowFocus = False
        Me.cokCENTRALA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cokCENTRALA.Visible = True
        Me.cokCENTRALA.VisibleIndex = 6
        '
        'cokP_RADNOMJESTO
        '
        Me.cokP_RADNOMJESTO.Caption = "radno mjesto"
        Me.cokP_RADNOMJESTO.FieldName = "P_RADNOMJESTO"
        Me.cokP_RADNOMJESTO.Name = "cokP_RADNOMJESTO"
        Me.cokP_RADNOMJESTO.OptionsColumn.AllowEdit = False
        Me.cokP_RADNOMJESTO.OptionsColumn.AllowFocus = False
        Me.cokP_RADNOMJESTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cokP_RADNOMJESTO.Visible = True
        Me.cokP_RADNOMJESTO.VisibleIndex = 7
        '
        'cokP_ODJEL
        '
        Me.cokP_ODJEL.Caption = "odjel"
        Me.cokP_ODJEL.FieldName = "P_ODJEL"
        Me.cokP_ODJEL.Name = "cokP_ODJEL"
        Me.cokP_ODJEL.OptionsColumn.AllowEdit = False
        Me.cokP_ODJEL.OptionsColumn.AllowFocus = False
        Me.cokP_ODJEL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cokP_ODJEL.Visible = True
        Me.cokP_ODJEL.VisibleIndex = 8
        '
        'CardView2
        '
        Me.CardView2.CardCaptionFormat = "{2}"
        Me.CardView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45})
        Me.CardView2.GridControl = Me.GCKontakti
        Me.CardView2.Name = "CardView2"
        Me.CardView2.OptionsBehavior.AllowExpandCollapse = False
        Me.CardView2.OptionsBehavior.Editable = False
        Me.CardView2.OptionsBehavior.FieldAutoHeight = True
        Me.CardView2.OptionsView.ShowCardExpandButton = False
        Me.CardView2.OptionsView.ShowQuickCustomizeButton = False
        Me.CardView2.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn8
        '
        Me.GridColumn8.FieldName = "P_SIFRA"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowFocus = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        '
        'GridColumn9
        '
        Me.GridColumn9.FieldName = "P_NAZIV"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.AllowFocus = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        '
        'GridColumn10
        '
        Me.GridColumn10.FieldName = "G_GRADIME"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowFocus = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        '
        'GridColumn11
        '
        Me.GridColumn11.FieldName = "P_TEL"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.AllowFocus = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        '
        'GridColumn12
        '
        Me.GridColumn12.FieldName = "P_FAX"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.AllowFocus = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 4
        '
        'GridColumn13
        '
        Me.GridColumn13.FieldName = "P_MOB"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.OptionsColumn.AllowFocus = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 5
        '
        'GridColumn14
        '
        Me.GridColumn14.FieldName = "P_TIP"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.OptionsColumn.AllowFocus = False
        '
        'GridColumn15
        '
        Me.GridColumn15.FieldName = "P_TIPNAZIV"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 6
        '
        'GridColumn16
        '
        Me.GridColumn16.FieldName = "P_TIPPARTNERA"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.AllowFocus = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 7
        '
        'GridColumn17
        '
        Me.GridColumn17.FieldName = "DrzavaPartnera"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.AllowFocus = False
        Me.GridColumn17.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn18
        '
        Me.GridColumn18.FieldName = "P_PDVKNJIGAKIF"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.AllowFocus = False
        Me.GridColumn18.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn19
        '
        Me.GridColumn19.FieldName = "P_PDVKNJIGAKUF"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.OptionsColumn.AllowFocus = False
        Me.GridColumn19.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn20
        '
        Me.GridColumn20.FieldName = "P_USISTEMUPDV"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.OptionsColumn.AllowFocus = False
        Me.GridColumn20.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn40
        '
        Me.GridColumn40.FieldName = "P_UPOZORENJE"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.OptionsColumn.AllowEdit = False
        Me.GridColumn40.OptionsColumn.AllowFocus = False
        Me.GridColumn40.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn41
        '
        Me.GridColumn41.FieldName = "P_ULICA"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        Me.GridColumn41.OptionsColumn.AllowFocus = False
        Me.GridColumn41.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn42
        '
        Me.GridColumn42.FieldName = "P_ZIP"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        Me.GridColumn42.OptionsColumn.AllowFocus = False
        Me.GridColumn42.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn43
        '
        Me.GridColumn43.FieldName = "P_PIB_LK"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsColumn.AllowEdit = False
        Me.GridColumn43.OptionsColumn.AllowFocus = False
        Me.GridColumn43.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn44
        '
        Me.GridColumn44.FieldName = "P_JIB"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.OptionsColumn.AllowEdit = False
        Me.GridColumn44.OptionsColumn.AllowFocus = False
        Me.GridColumn44.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn45
        '
        Me.GridColumn45.FieldName = "P_ISZABRANJENEFAKTURE"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.OptionsColumn.AllowEdit = False
        Me.GridColumn45.OptionsColumn.AllowFocus = False
        Me.GridColumn45.OptionsColumn.ShowInCustomizationForm = False
        '
        'GCTasks
        '
        Me.GCTasks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCTasks.ContextMenuStrip = Me.cm_Tasks
        Me.GCTasks.Location = New System.Drawing.Point(12, 385)
        Me.GCTasks.MainView = Me.GVTasks
        Me.GCTasks.Name = "GCTasks"
        Me.GCTasks.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.REP_ImageCombo})
        Me.GCTasks.Size = New System.Drawing.Size(1040, 165)
        Me.GCTasks.TabIndex = 3
        Me.GCTasks.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVTasks, Me.CardView3})
        '
        'cm_Tasks
        '
        Me.cm_Tasks.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_Tasks_Novi, Me.cm_Tasks_Izmjeni, Me.cm_Tasks_Brisi, Me.ToolStripMenuItem2, Me.cm_Tasks_Print, Me.cm_Tasks_EMail, Me.ToolStripMenuItem3, Me.cm_Tasks_UlaziDob, Me.cm_Tasks_ProdajaKup, Me.ToolStripMenuItem4, Me.cm_Tasks_DM_Prikazi, Me.cm_Tasks_DM_Brisi})
        Me.cm_Tasks.Name = "cm_Tasks"
        Me.cm_Tasks.Size = New System.Drawing.Size(190, 220)
        '
        'cm_Tasks_Novi
        '
        Me.cm_Tasks_Novi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_Tasks_Korespodencija, Me.cm_Tasks_Sastanci, Me.cm_Tasks_Zadaci, Me.cm_Tasks_Dokumenti, Me.cm_Tasks_Kampanje, Me.cm_Tasks_Proizvodi, Me.cm_Tasks_Zabiljeske, Me.ToolStripMenuItem14, Me.CmTaskCopyToolStripMenuItem})
        Me.cm_Tasks_Novi.Image = CType(resources.GetObject("cm_Tasks_Novi.Image"), System.Drawing.Image)
        Me.cm_Tasks_Novi.Name = "cm_Tasks_Novi"
        Me.cm_Tasks_Novi.Size = New System.Drawing.Size(189, 22)
        Me.cm_Tasks_Novi.Text = "cm_Tasks_Novi"
        '
        'cm_Tasks_Korespodencija
        '
        Me.cm_Tasks_Korespodencija.Image = CType(resources.GetObject("cm_Tasks_Korespodencija.Image"), System.Drawing.Image)
        Me.cm_Tasks_Korespodencija.Name = "cm_Tasks_Korespodencija"
        Me.cm_Tasks_Korespodencija.Size = New System.Drawing.Size(209, 22)
        Me.cm_Tasks_Korespodencija.Text = "cm_Tasks_Korespodencija"
        '
        'cm_Tasks_Sastanci
        '
        Me.cm_Tasks_Sastanci.Image = CType(resources.GetObject("cm_Tasks_Sastanci.Image"), System.Drawing.Image)
        Me.cm_Tasks_Sastanci.Name = "cm_Tasks_Sastanci"
        Me.cm_Tasks_Sastanci.Size = New System.Drawing.Size(209, 22)
        Me.cm_Tasks_Sastanci.Text = "cm_Tasks_Sastanci"
        '
        'cm_Tasks_Zadaci
        '
        Me.cm_Tasks_Zadaci.Image = CType(resources.GetObject("cm_Tasks_Zadaci.Image"), System.Drawing.Image)
        Me.cm_Tasks_Zadaci.Name = "cm_Tasks_Zadaci"
        Me.cm_Tasks_Zadaci.Size = New System.Drawing.Size(209, 22)
        Me.cm_Tasks_Zadaci.Text = "cm_Tasks_Zadaci"
        '
        'cm_Tasks_Dokumenti
        '
        Me.cm_Tasks_Dokumenti.Image = CType(resources.GetObject("cm_Tasks_Dokumenti.Image"), System.Drawing.Image)
        Me.cm_Tasks_Dokumenti.Name = "cm_Tasks_Dokumenti"
        Me.cm_Tasks_Dokumenti.Size = New System.Drawing.Size(209, 22)
        Me.cm_Tasks_Dokumenti.Text = "cm_Tasks_Dokumenti"
        '
        'cm_Tasks_Kampanje
        '
        Me.cm_Tasks_Kampanje.Image = CType(resources.GetObject("cm_Tasks_Kampanje.Image"), System.Drawing.Image)
        Me.cm_Tasks_Kampanje.Name = "cm_Tasks_Kampanje"
        Me.cm_Tasks_Kampanje.Size = New System.Drawing.Size(209, 22)
        Me.cm_Tasks_Kampanje.Text = "cm_Tasks_Kampanje"
        '
        'cm_Tasks_Proizvodi
        '
        Me.cm_Tasks_Proizvodi.Image = CType(resources.GetObject("cm_Tasks_Proizvodi.Image"), System.Drawing.Image)
        Me.cm_Tasks_Proizvodi.Name = "cm_Tasks_Proizvodi"
        Me.cm_Tasks_Proizvodi.Size = New System.Drawing.Size(209, 22)
        Me.cm_Tasks_Proizvodi.Text = "cm_Tasks_Proizvodi"
        '
        'cm_Tasks_Zabiljeske
        '
        Me.cm_Tasks_Zabiljeske.Image = CType(resources.GetObject("cm_Tasks_Zabiljeske.Image"), System.Drawing.Image)
        Me.cm_Tasks_Zabiljeske.Name = "cm_Tasks_Zabiljeske"
        Me.cm_Tasks_Zabiljeske.Size = New System.Drawing.Size(209, 22)
        Me.cm_Tasks_Zabiljeske.Text = "cm_Tasks_Zabiljeske"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(206, 6)
        '
        'CmTaskCopyToolStripMenuItem
        '
        Me.CmTaskCopyToolStripMenuItem.Image = CType(resources.GetObject("CmTaskCopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CmTaskCopyToolStripMenuItem.Name = "CmTaskCopyToolStripMenuItem"
        Me.CmTaskCopyToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.CmTaskCopyToolStripMenuItem.Text = "cm_Task_Copy"
        '
        'cm_Tasks_Izmjeni
        '
        Me.cm_Tasks_Izmjeni.Image = CType(resources.GetObject("cm_Tasks_Izmjeni.Image"), System.Drawing.Image)
        Me.cm_Tasks_Izmjeni.Name = "cm_Tasks_Izmjeni"
        Me.cm_Tasks_Izmjeni.Size = New System.Drawing.Size(189, 22)
        Me.cm_Tasks_Izmjeni.Text = "cm_Tasks_Izmjeni"
        '
        'cm_Tasks_Brisi
        '
        Me.cm_Tasks_Brisi.Image = CType(resources.GetObject("cm_Tasks_Brisi.Image"), System.Drawing.Image)
        Me.cm_Tasks_Brisi.Name = "cm_Tasks_Brisi"
        Me.cm_Tasks_Brisi.Size = New System.Drawing.Size(189, 22)
        Me.cm_Tasks_Brisi.Text = "cm_Tasks_Brisi"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(186, 6)
        '
        'cm_Tasks_Print
        '
        Me.cm_Tasks_Print.Image = CType(resources.GetObject("cm_Tasks_Print.Image"), System.Drawing.Image)
        Me.cm_Tasks_Print.Name = "cm_Tasks_Print"
        Me.cm_Tasks_Print.Size = New System.Drawing.Size(189, 22)
        Me.cm_Tasks_Print.Text = "cm_Tasks_Print"
        '
        'cm_Tasks_EMail
        '
        Me.cm_Tasks_EMail.Image = CType(resources.GetObject("cm_Tasks_EMail.Image"), System.Drawing.Image)
        Me.cm_Tasks_EMail.Name = "cm_Tasks_EMail"
        Me.cm_Tasks_EMail.Size = New System.Drawing.Size(189, 22)
        Me.cm_Tasks_EMail.Text = "cm_Tasks_EMail"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(186, 6)
        '
        'cm_Tasks_UlaziDob
        '
        Me.cm_Tasks_UlaziDob.Image = CType(resources.GetObject("cm_Tasks_UlaziDob.Image"), System.Drawing.Image)
        Me.cm_Tasks_UlaziDob.Name = "cm_Tasks_UlaziDob"
        Me.cm_Tasks_UlaziDob.Size = New System.Drawing.Size(189, 22)
        Me.cm_Tasks_UlaziDob.Text = "cm_Tasks_UlaziDob"
        '
        'cm_Tasks_ProdajaKup
        '
        Me.cm_Tasks_ProdajaKup.Image = CType(resources.GetObject("cm_Tasks_ProdajaKup.Image"), System.Drawing.Image)
        Me.cm_Tasks_ProdajaKup.Name = "cm_Tasks_ProdajaKup"
        Me.cm_Tasks_ProdajaKup.Size = New System.Drawing.Size(189, 22)
        Me.cm_Tasks_ProdajaKup.Text = "cm_Tasks_ProdajaKup"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(186, 6)
        '
        'cm_Tasks_DM_Prikazi
        '
        Me.cm_Tasks_DM_Prikazi.Image = CType(resources.GetObject("cm_Tasks_DM_Prikazi.Image"), System.Drawing.Image)
        Me.cm_Tasks_DM_Prikazi.Name = "cm_Tasks_DM_Prikazi"
        Me.cm_Tasks_DM_Prikazi.Size = New System.Drawing.Size(189, 22)
        Me.cm_Tasks_DM_Prikazi.Text = "cm_Tasks_DM_Prikazi"
        '
        'cm_Tasks_DM_Brisi
        '
        Me.cm_Tasks_DM_Brisi.Image = CType(resources.GetObject("cm_Tasks_DM_Brisi.Image"), System.Drawing.Image)
        Me.cm_Tasks_DM_Brisi.Name = "cm_Tasks_DM_Brisi"
        Me.cm_Tasks_DM_Brisi.Size = New System.Drawing.Size(189, 22)
        Me.cm_Tasks_DM_Brisi.Text = "cm_Tasks_DM_Brisi"
        '
        'GVTasks
        '
        Me.GVTasks.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.cotCRM_ID, Me.cotDocFlag, Me.cotTIPNAZIV, Me.cotVR_NAZIV, Me.cotCRM_SIFRA, Me.cotCRM_SERBR, Me.cotCRM_DATUM, Me.cotCRM_NAPOMENA, Me.cotUSERNAME, Me.cotSTATUSNAZIV, Me.cotCRM_OTACID, Me.cotCRM_DDC, Me.cotP_NAZIV})
        Me.GVTasks.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVTasks.GridControl = Me.GCTasks
        Me.GVTasks.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_TIP", Nothing, "", 0), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_GRADID", Nothing, "", 0)})
        Me.GVTasks.Name = "GVTasks"
        Me.GVTasks.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVTasks.OptionsLayout.StoreAllOptions = True
        Me.GVTasks.OptionsLayout.StoreAppearance = True
        Me.GVTasks.OptionsNavigation.UseTabKey = False
        Me.GVTasks.OptionsView.ShowAutoFilterRow = True
        Me.GVTasks.OptionsView.ShowGroupPanel = False
        Me.GVTasks.OptionsView.ShowIndicator = False
        '
        'cotCRM_ID
        '
        Me.cotCRM_ID.Caption = "id"
        Me.cotCRM_ID.FieldName = "CRM_ID"
        Me.cotCRM_ID.Name = "cotCRM_ID"
        Me.cotCRM_ID.OptionsColumn.AllowEdit = False
        Me.cotCRM_ID.OptionsColumn.AllowFocus = False
        Me.cotCRM_ID.Width = 60
        '
        'cotDocFlag
        '
        Me.cotDocFlag.ColumnEdit = Me.REP_ImageCombo
        Me.cotDocFlag.FieldName = "DOCFLAG"
        Me.cotDocFlag.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.cotDocFlag.Name = "cotDocFlag"
        Me.cotDocFlag.OptionsColumn.AllowEdit = False
        Me.cotDocFlag.OptionsColumn.AllowFocus = False
        Me.cotDocFlag.OptionsColumn.AllowMove = False
        Me.cotDocFlag.OptionsColumn.AllowSize = False
        Me.cotDocFlag.OptionsColumn.FixedWidth = True
        Me.cotDocFlag.OptionsColumn.ShowCaption = False
        Me.cotDocFlag.Visible = True
        Me.cotDocFlag.VisibleIndex = 0
        Me.cotDocFlag.Width = 20
        '
        'REP_ImageCombo
        '
        Me.REP_ImageCombo.AutoHeight = False
        Me.REP_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.REP_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("korespodencija", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Sastanci", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zadaci", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("dokumenti", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Kampanje", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("proizvodi", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zabiljeske", 6, 6)})
        Me.REP_ImageCombo.Name = "REP_ImageCombo"
        Me.REP_ImageCombo.SmallImages = Me.IL
        '
        'IL
        '
        Me.IL.ImageStream = CType(resources.GetObject("IL.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IL.TransparentColor = System.Drawing.Color.Transparent
        Me.IL.Images.SetKeyName(0, "korespodencija_16.png")
        Me.IL.Images.SetKeyName(1, "sastanci_16.png")
        Me.IL.Images.SetKeyName(2, "zadaci_16.png")
        Me.IL.Images.SetKeyName(3, "dokumenti_16.png")
        Me.IL.Images.SetKeyName(4, "kampanje_16.png")
        Me.IL.Images.SetKeyName(5, "proizvodi_16.png")
        Me.IL.Images.SetKeyName(6, "zabiljeske_16.png")
        '
        'cotTIPNAZIV
        '
        Me.cotTIPNAZIV.Caption = "tip naziv"
        Me.cotTIPNAZIV.FieldName = "TIPNAZIV"
        Me.cotTIPNAZIV.Name = "cotTIPNAZIV"
        Me.cotTIPNAZIV.OptionsColumn.AllowEdit = False
        Me.cotTIPNAZIV.OptionsColumn.AllowFocus = False
        Me.cotTIPNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.cotTIPNAZIV.Visible = True
        Me.cotTIPNAZIV.VisibleIndex = 1
        Me.cotTIPNAZIV.Width = 126
        '
        'cotVR_NAZIV
        '
        Me.cotVR_NAZIV.Caption = "vr naziv"
        Me.cotVR_NAZIV.FieldName = "VR_NAZIV"
        Me.cotVR_NAZIV.Name = "cotVR_NAZIV"
        Me.cotVR_NAZIV.OptionsColumn.AllowEdit = False
        Me.cotVR_NAZIV.OptionsColumn.AllowFocus = False
        Me.cotVR_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.cotVR_NAZIV.Visible = True
        Me.cotVR_NAZIV.VisibleIndex = 2
        Me.cotVR_NAZIV.Width = 88
        '
        'cotCRM_SIFRA
        '
        Me.cotCRM_SIFRA.Caption = "crm sifra"
        Me.cotCRM_SIFRA.FieldName = "CRM_SIFRA"
        Me.cotCRM_SIFRA.Name = "cotCRM_SIFRA"
        Me.cotCRM_SIFRA.OptionsColumn.AllowEdit = False
        Me.cotCRM_SIFRA.OptionsColumn.AllowFocus = False
        Me.cotCRM_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cotCRM_SIFRA.Visible = True
        Me.cotCRM_SIFRA.VisibleIndex = 3
        Me.cotCRM_SIFRA.Width = 88
        '
        'cotCRM_SERBR
        '
        Me.cotCRM_SERBR.Caption = "ser br"
        Me.cotCRM_SERBR.FieldName = "CRM_SERBR"
        Me.cotCRM_SERBR.Name = "cotCRM_SERBR"
        Me.cotCRM_SERBR.OptionsColumn.AllowEdit = False
        Me.cotCRM_SERBR.OptionsColumn.AllowFocus = False
        Me.cotCRM_SERBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cotCRM_SERBR.Visible = True
        Me.cotCRM_SERBR.VisibleIndex = 4
        '
        'cotCRM_DATUM
        '
        Me.cotCRM_DATUM.Caption = "datum"
        Me.cotCRM_DATUM.FieldName = "CRM_DATUM"
        Me.cotCRM_DATUM.Name = "cotCRM_DATUM"
        Me.cotCRM_DATUM.OptionsColumn.AllowEdit = False
        Me.cotCRM_DATUM.OptionsColumn.AllowFocus = False
        Me.cotCRM_DATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.cotCRM_DATUM.Visible = True
        Me.cotCRM_DATUM.VisibleIndex = 5
        '
        'cotCRM_NAPOMENA
        '
        Me.cotCRM_NAPOMENA.Caption = "napomena"
        Me.cotCRM_NAPOMENA.FieldName = "CRM_NAPOMENA"
        Me.cotCRM_NAPOMENA.Name = "cotCRM_NAPOMENA"
        Me.cotCRM_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.cotCRM_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.cotCRM_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.cotCRM_NAPOMENA.Visible = True
        Me.cotCRM_NAPOMENA.VisibleIndex = 6
        '
        'cotUSERNAME
        '
        Me.cotUSERNAME.Caption = "user name"
        Me.cotUSERNAME.FieldName = "USERNAME"
        Me.cotUSERNAME.Name = "cotUSERNAME"
        Me.cotUSERNAME.OptionsColumn.AllowEdit = False
        Me.cotUSERNAME.OptionsColumn.AllowFocus = False
        Me.cotUSERNAME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.cotUSERNAME.Visible = True
        Me.cotUSERNAME.VisibleIndex = 7
        Me.cotUSERNAME.Width = 126
        '
        'cotSTATUSNAZIV
        '
        Me.cotSTATUSNAZIV.Caption = "status naziv"
        Me.cotSTATUSNAZIV.FieldName = "STATUSNAZIV"
        Me.cotSTATUSNAZIV.Name = "cotSTATUSNAZIV"
        Me.cotSTATUSNAZIV.OptionsColumn.AllowEdit = False
        Me.cotSTATUSNAZIV.OptionsColumn.AllowFocus = False
        Me.cotSTATUSNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.cotSTATUSNAZIV.Visible = True
        Me.cotSTATUSNAZIV.VisibleIndex = 8
        Me.cotSTATUSNAZIV.Width = 100
        '
        'cotCRM_OTACID
        '
        Me.cotCRM_OTACID.Caption = "otacid"
        Me.cotCRM_OTACID.FieldName = "CRM_OTACID"
        Me.cotCRM_OTACID.Name = "cotCRM_OTACID"
        Me.cotCRM_OTACID.OptionsColumn.AllowEdit = False
        Me.cotCRM_OTACID.OptionsColumn.AllowFocus = False
        Me.cotCRM_OTACID.Width = 80
        '
        'cotCRM_DDC
        '
        Me.cotCRM_DDC.Caption = "ddc"
        Me.cotCRM_DDC.FieldName = "CRM_DDC"
        Me.cotCRM_DDC.Name = "cotCRM_DDC"
        Me.cotCRM_DDC.OptionsColumn.AllowEdit = False
        Me.cotCRM_DDC.OptionsColumn.AllowFocus = False
        Me.cotCRM_DDC.Width = 60
        '
        'cotP_NAZIV
        '
        Me.cotP_NAZIV.Caption = "p_naziv"
        Me.cotP_NAZIV.FieldName = "P_NAZIV"
        Me.cotP_NAZIV.Name = "cotP_NAZIV"
        Me.cotP_NAZIV.OptionsColumn.AllowEdit = False
        Me.cotP_NAZIV.OptionsColumn.AllowFocus = False
        Me.cotP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.cotP_NAZIV.Visible = True
        Me.cotP_NAZIV.VisibleIndex = 9
        Me.cotP_NAZIV.Width = 88
        '
        'CardView3
        '
        Me.CardView3.CardCaptionFormat = "{2}"
        Me.CardView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn59, Me.GridColumn60, Me.GridColumn61, Me.GridColumn62, Me.GridColumn63, Me.GridColumn64, Me.GridColumn65, Me.GridColumn66, Me.GridColumn67, Me.GridColumn68, Me.GridColumn69, Me.GridColumn70, Me.GridColumn71, Me.GridColumn72, Me.GridColumn73, Me.GridColumn74, Me.GridColumn75, Me.GridColumn76, Me.GridColumn77})
        Me.CardView3.GridControl = Me.GCTasks
        Me.CardView3.Name = "CardView3"
        Me.CardView3.OptionsBehavior.AllowExpandCollapse = False
        Me.CardView3.OptionsBehavior.Editable = False
        Me.CardView3.OptionsBehavior.FieldAutoHeight = True
        Me.CardView3.OptionsView.ShowCardExpandButton = False
        Me.CardView3.OptionsView.ShowQuickCustomizeButton = False
        Me.CardView3.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn59
        '
        Me.GridColumn59.FieldName = "P_SIFRA"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.OptionsColumn.AllowEdit = False
        Me.GridColumn59.OptionsColumn.AllowFocus = False
        Me.GridColumn59.Visible = True
        Me.GridColumn59.VisibleIndex = 0
        '
        'GridColumn60
        '
        Me.GridColumn60.FieldName = "P_NAZIV"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.OptionsColumn.AllowEdit = False
        Me.GridColumn60.OptionsColumn.AllowFocus = False
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 1
        '
        'GridColumn61
        '
        Me.GridColumn61.FieldName = "G_GRADIME"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.OptionsColumn.AllowEdit = False
        Me.GridColumn61.OptionsColumn.AllowFocus = False
        Me.GridColumn61.Visible = True
        Me.GridColumn61.VisibleIndex = 2
        '
        'GridColumn62
        '
        Me.GridColumn62.FieldName = "P_TEL"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.OptionsColumn.AllowEdit = False
        Me.GridColumn62.OptionsColumn.AllowFocus = False
        Me.GridColumn62.Visible = True
        Me.GridColumn62.VisibleIndex = 3
        '
        'GridColumn63
        '
        Me.GridColumn63.FieldName = "P_FAX"
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.OptionsColumn.AllowEdit = False
        Me.GridColumn63.OptionsColumn.AllowFocus = False
        Me.GridColumn63.Visible = True
        Me.GridColumn63.VisibleIndex = 4
        '
        'GridColumn64
        '
        Me.GridColumn64.FieldName = "P_MOB"
        Me.GridColumn64.Name = "GridColumn64"
        Me.GridColumn64.OptionsColumn.AllowEdit = False
        Me.GridColumn64.OptionsColumn.AllowFocus = False
        Me.GridColumn64.Visible = True
        Me.GridColumn64.VisibleIndex = 5
        '
        'GridColumn65
        '
        Me.GridColumn65.FieldName = "P_TIP"
        Me.GridColumn65.Name = "GridColumn65"
        Me.GridColumn65.OptionsColumn.AllowEdit = False
        Me.GridColumn65.OptionsColumn.AllowFocus = False
        '
        'GridColumn66
        '
        Me.GridColumn66.FieldName = "P_TIPNAZIV"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.Visible = True
        Me.GridColumn66.VisibleIndex = 6
        '
        'GridColumn67
        '
        Me.GridColumn67.FieldName = "P_TIPPARTNERA"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.OptionsColumn.AllowEdit = False
        Me.GridColumn67.OptionsColumn.AllowFocus = False
        Me.GridColumn67.Visible = True
        Me.GridColumn67.VisibleIndex = 7
        '
        'GridColumn68
        '
        Me.GridColumn68.FieldName = "DrzavaPartnera"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.OptionsColumn.AllowEdit = False
        Me.GridColumn68.OptionsColumn.AllowFocus = False
        Me.GridColumn68.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn69
        '
        Me.GridColumn69.FieldName = "P_PDVKNJIGAKIF"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.OptionsColumn.AllowEdit = False
        Me.GridColumn69.OptionsColumn.AllowFocus = False
        Me.GridColumn69.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn70
        '
        Me.GridColumn70.FieldName = "P_PDVKNJIGAKUF"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.OptionsColumn.AllowEdit = False
        Me.GridColumn70.OptionsColumn.AllowFocus = False
        Me.GridColumn70.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn71
        '
        Me.GridColumn71.FieldName = "P_USISTEMUPDV"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.OptionsColumn.AllowEdit = False
        Me.GridColumn71.OptionsColumn.AllowFocus = False
        Me.GridColumn71.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn72
        '
        Me.GridColumn72.FieldName = "P_UPOZORENJE"
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.OptionsColumn.AllowEdit = False
        Me.GridColumn72.OptionsColumn.AllowFocus = False
        Me.GridColumn72.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn73
        '
        Me.GridColumn73.FieldName = "P_ULICA"
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.OptionsColumn.AllowEdit = False
        Me.GridColumn73.OptionsColumn.AllowFocus = False
        Me.GridColumn73.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn74
        '
        Me.GridColumn74.FieldName = "P_ZIP"
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.OptionsColumn.AllowEdit = False
        Me.GridColumn74.OptionsColumn.AllowFocus = False
        Me.GridColumn74.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn75
        '
        Me.GridColumn75.FieldName = "P_PIB_LK"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.OptionsColumn.AllowEdit = False
        Me.GridColumn75.OptionsColumn.AllowFocus = False
        Me.GridColumn75.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn76
        '
        Me.GridColumn76.FieldName = "P_JIB"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.OptionsColumn.AllowEdit = False
        Me.GridColumn76.OptionsColumn.AllowFocus = False
        Me.GridColumn76.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn77
        '
        Me.GridColumn77.FieldName = "P_ISZABRANJENEFAKTURE"
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.OptionsColumn.AllowEdit = False
        Me.GridColumn77.OptionsColumn.AllowFocus = False
        Me.GridColumn77.OptionsColumn.ShowInCustomizationForm = False
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(1029, 12)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 4
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 7
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software Ltd"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PCL_Tasks, Me.PCL_Partneri, Me.PCL_Kontakti, Me.PCL_Journal})
        '
        'PCL_Tasks
        '
        Me.PCL_Tasks.Component = Me.GCTasks
        Me.PCL_Tasks.Landscape = True
        Me.PCL_Tasks.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PCL_Tasks.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PCL_Tasks.PrintingSystemBase = Me.PrintGControl
        '
        'PCL_Partneri
        '
        Me.PCL_Partneri.Component = Me.GCPartneri
        Me.PCL_Partneri.Landscape = True
        Me.PCL_Partneri.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PCL_Partneri.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PCL_Partneri.PrintingSystemBase = Me.PrintGControl
        '
        'PCL_Kontakti
        '
        Me.PCL_Kontakti.Component = Me.GCKontakti
        Me.PCL_Kontakti.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PCL_Kontakti.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PCL_Kontakti.PrintingSystemBase = Me.PrintGControl
        '
        'PCL_Journal
        '
        Me.PCL_Journal.Component = Me.GCJournal
        Me.PCL_Journal.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PCL_Journal.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PCL_Journal.PrintingSystemBase = Me.PrintGControl
        '
        'CRMForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 562)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.GCTasks)
        Me.Controls.Add(Me.SCC)
        Me.Controls.Add(Me.GCPartneri)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("CRMForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(960, 594)
        Me.Name = "CRMForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CRMForm"
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm_Partneri.ResumeLayout(False)
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCC.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel1.ResumeLayout(False)
        CType(Me.SCC.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.Panel2.ResumeLayout(False)
        CType(Me.SCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCC.ResumeLayout(False)
        CType(Me.GCJournal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm_journal.ResumeLayout(False)
        CType(Me.GVJournal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCKontakti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm_kontakti.ResumeLayout(False)
        CType(Me.GVKontakti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCTasks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm_Tasks.ResumeLayout(False)
        CType(Me.GVTasks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REP_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
