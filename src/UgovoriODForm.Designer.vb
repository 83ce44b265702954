Partial Class UgovoriODForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UgovoriODForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_view = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_new_temp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUG_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.colUG_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_VDOpis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_ENTITET = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_BRUTOII = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_PORN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_PORV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_PIOPOSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_PIOIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_BRUTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_OLAKSICAPOSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_OLAKSICAIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_OSNOVICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_ZDRPOSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_ZDRIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_OSNOVICAPOREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_POREZPOSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_POREZIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_NETO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObrJed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntitet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_DATUMZAVRSETKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_DATUMISPLATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_NAZIVPOSLA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUG_VRSTAPOSLA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblVrstaPosla = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrstaPosla = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblNazivPosla = New DevExpress.XtraEditors.LabelControl()
        Me.txtNazivPosla = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatumIsplate = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumIsplate = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatumZavrsetka = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumZavrsetka = New DevExpress.XtraEditors.DateEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.TextEdit()
        Me.chkNerezidenti = New DevExpress.XtraEditors.CheckEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnKopiraj = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintAUG1031 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintASD1032 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintDL2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintDL3 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintPDN = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportAUG10311 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportAUG10312 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportASD1032 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintEvidencija = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUgovoriTemplate = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintAPR1036 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNovi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupNovi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnPrintaj = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ceNepogodePosto = New DevExpress.XtraEditors.CalcEdit()
        Me.ceVodaPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.ceNeto = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNeto = New DevExpress.XtraEditors.LabelControl()
        Me.cePorezPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.cePorez = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPorez = New DevExpress.XtraEditors.LabelControl()
        Me.ceOsnovicaPoreza = New DevExpress.XtraEditors.CalcEdit()
        Me.lblOsnovicaPoreza = New DevExpress.XtraEditors.LabelControl()
        Me.ceZDRPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.ceZDR = New DevExpress.XtraEditors.CalcEdit()
        Me.lblZdr = New DevExpress.XtraEditors.LabelControl()
        Me.ceOsnovica = New DevExpress.XtraEditors.CalcEdit()
        Me.lblOsnovica = New DevExpress.XtraEditors.LabelControl()
        Me.ceOlaksicaPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.ceOlaksica = New DevExpress.XtraEditors.CalcEdit()
        Me.lblOlaksica = New DevExpress.XtraEditors.LabelControl()
        Me.ceBruto = New DevExpress.XtraEditors.CalcEdit()
        Me.lblBruto = New DevExpress.XtraEditors.LabelControl()
        Me.ceNepogode = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNepogode = New DevExpress.XtraEditors.LabelControl()
        Me.ceVoda = New DevExpress.XtraEditors.CalcEdit()
        Me.lblVoda = New DevExpress.XtraEditors.LabelControl()
        Me.cePIOPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.cePIO = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPIO = New DevExpress.XtraEditors.LabelControl()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.groupVrsta = New DevExpress.XtraEditors.GroupControl()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.rgEntiteti = New DevExpress.XtraEditors.RadioGroup()
        Me.ceBrutoII = New DevExpress.XtraEditors.CalcEdit()
        Me.lblBrutoII = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.comboOpcije = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cboGodinaOd = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControlFinNalog = New DevExpress.XtraEditors.GroupControl()
        Me.btnOtkaziFinNalog = New DevExpress.XtraEditors.SimpleButton()
        Me.pcKnjizenje = New DevExpress.XtraEditors.PanelControl()
        Me.btnSaveScheme = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLoadScheme = New DevExpress.XtraEditors.SimpleButton()
        Me.txtTROSAKDJE = New DevExpress.XtraEditors.TextEdit()
        Me.txtTROSAKPorez = New DevExpress.XtraEditors.TextEdit()
        Me.lblNetoT2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblNetoT1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblNETOT0 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrosakNETO2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakNETO1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaDJE = New DevExpress.XtraEditors.TextEdit()
        Me.lblDjecijaZastita = New DevExpress.XtraEditors.LabelControl()
        Me.lblTroskovi = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrosakVODA = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaVODA = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakNEPOG = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaNEPOG = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaPOREZ = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakNEZ = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaNEZ = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakZDR = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaZDR = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakPIO = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaPIO = New DevExpress.XtraEditors.TextEdit()
        Me.txtTrosakNETO0 = New DevExpress.XtraEditors.TextEdit()
        Me.txtObavezaNETO = New DevExpress.XtraEditors.TextEdit()
        Me.lblNakVODAST = New DevExpress.XtraEditors.LabelControl()
        Me.lblNakNEPST = New DevExpress.XtraEditors.LabelControl()
        Me.lblPOREZST = New DevExpress.XtraEditors.LabelControl()
        Me.lblNEZST = New DevExpress.XtraEditors.LabelControl()
        Me.lblZdrST = New DevExpress.XtraEditors.LabelControl()
        Me.lblPIOST = New DevExpress.XtraEditors.LabelControl()
        Me.lblObaveza = New DevExpress.XtraEditors.LabelControl()
        Me.lblNazivobaveze = New DevExpress.XtraEditors.LabelControl()
        Me.lblDefkonta = New DevExpress.XtraEditors.LabelControl()
        Me.lblNetoST = New DevExpress.XtraEditors.LabelControl()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.btnPrintJS3320 = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.cboVrstaPosla.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNazivPosla.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumIsplate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumIsplate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumZavrsetka.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumZavrsetka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNerezidenti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupNovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNepogodePosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVodaPosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePorezPosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOsnovicaPoreza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceZDRPosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceZDR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOsnovica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOlaksicaPosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOlaksica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBruto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNepogode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVoda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePIOPosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePIO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupVrsta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupVrsta.SuspendLayout()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgEntiteti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBrutoII.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGodinaOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlFinNalog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlFinNalog.SuspendLayout()
        CType(Me.pcKnjizenje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pcKnjizenje.SuspendLayout()
        CType(Me.txtTROSAKDJE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTROSAKPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakNETO2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakNETO1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaDJE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakVODA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaVODA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakNEPOG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaNEPOG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaPOREZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakNEZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaNEZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakZDR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaZDR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakPIO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaPIO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosakNETO0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObavezaNETO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'lblTIP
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
        Me.lblTIP.Size = New System.Drawing.Size(866, 80)
        Me.lblTIP.TabIndex = 1
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" & _
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" & _
    "ni plan kliknite na Print."
        'PictureEdit1
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(789, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 2
        'btnIzlaz
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(757, 615)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        'btnSnimi
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(757, 575)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 9
        Me.btnSnimi.Text = "snimi"
        Me.btnSnimi.Visible = False
        'btnBrisi
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(757, 537)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 8
        Me.btnBrisi.Text = "Briši"
        'btnIzmjeni
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(757, 499)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 7
        Me.btnIzmjeni.Text = "Izmjeni"
        'btnKnjizi
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(757, 409)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(96, 32)
        Me.btnKnjizi.TabIndex = 12
        Me.btnKnjizi.Text = "knjizi"
        'GCC
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.ContextMenuStrip = Me.cm
        Me.GCC.Location = New System.Drawing.Point(12, 86)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCC.Size = New System.Drawing.Size(739, 561)
        Me.GCC.TabIndex = 13
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        'cm
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripSeparator1, Me.cm_new, Me.cm_new_temp, Me.ToolStripSeparator2, Me.cm_brisi})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(152, 104)
        'cm_view
        Me.cm_view.Checked = True
        Me.cm_view.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(151, 22)
        Me.cm_view.Text = "cm_view"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(148, 6)
        'cm_new
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(151, 22)
        Me.cm_new.Text = "cm_new"
        'cm_new_temp
        Me.cm_new_temp.Image = CType(resources.GetObject("cm_new_temp.Image"), System.Drawing.Image)
        Me.cm_new_temp.Name = "cm_new_temp"
        Me.cm_new_temp.Size = New System.Drawing.Size(151, 22)
        Me.cm_new_temp.Text = "cm_new_temp"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(148, 6)
        'cm_brisi
        Me.cm_brisi.Image = CType(resources.GetObject("cm_brisi.Image"), System.Drawing.Image)
        Me.cm_brisi.Name = "cm_brisi"
        Me.cm_brisi.Size = New System.Drawing.Size(151, 22)
        Me.cm_brisi.Text = "cm_brisi"
        'GView
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUG_ID, Me.colDOCFLAG, Me.colUG_BROJ, Me.colUG_DATUM, Me.colUG_VD, Me.colUG_VDOpis, Me.colUG_ENTITET, Me.colUG_NALOG, Me.colUG_PARTNER, Me.colPartner, Me.colUG_OBRJED, Me.colUG_BRUTOII, Me.colUG_PORN, Me.colUG_PORV, Me.colUG_PIOPOSTO, Me.colUG_PIOIZNOS, Me.colUG_BRUTO, Me.colUG_OLAKSICAPOSTO, Me.colUG_OLAKSICAIZNOS, Me.colUG_OSNOVICA, Me.colUG_ZDRPOSTO, Me.colUG_ZDRIZNOS, Me.colUG_OSNOVICAPOREZ, Me.colUG_POREZPOSTO, Me.colUG_POREZIZNOS, Me.colUG_NETO, Me.colObrJed, Me.colEntitet, Me.colUG_DDC, Me.colUG_NAPOMENA, Me.colUG_DATUMZAVRSETKA, Me.colUG_DATUMISPLATE, Me.colUG_NAZIVPOSLA, Me.colUG_VRSTAPOSLA})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colUG_DATUM, DevExpress.Data.ColumnSortOrder.Descending)})
        'colUG_ID
        Me.colUG_ID.Caption = "ID"
        Me.colUG_ID.FieldName = "UG_ID"
        Me.colUG_ID.Name = "colUG_ID"
        Me.colUG_ID.OptionsColumn.AllowEdit = False
        Me.colUG_ID.OptionsColumn.AllowFocus = False
        Me.colUG_ID.OptionsColumn.FixedWidth = True
        Me.colUG_ID.Width = 81
        'colDOCFLAG
        Me.colDOCFLAG.Caption = "DOCFLAG"
        Me.colDOCFLAG.ColumnEdit = Me.Rep_ImageCombo
        Me.colDOCFLAG.FieldName = "DOCFLAG"
        Me.colDOCFLAG.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colDOCFLAG.Name = "colDOCFLAG"
        Me.colDOCFLAG.OptionsColumn.AllowEdit = False
        Me.colDOCFLAG.OptionsColumn.AllowFocus = False
        Me.colDOCFLAG.Visible = True
        Me.colDOCFLAG.VisibleIndex = 0
        Me.colDOCFLAG.Width = 20
        'Rep_ImageCombo
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("txt", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        Me.Rep_ImageCombo.SmallImages = Me.imlDoc
        'imlDoc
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
        'colUG_BROJ
        Me.colUG_BROJ.FieldName = "UG_BROJ"
        Me.colUG_BROJ.Name = "colUG_BROJ"
        Me.colUG_BROJ.OptionsColumn.AllowEdit = False
        Me.colUG_BROJ.OptionsColumn.AllowFocus = False
        Me.colUG_BROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUG_BROJ.Visible = True
        Me.colUG_BROJ.VisibleIndex = 1
        Me.colUG_BROJ.Width = 112
        'colUG_DATUM
        Me.colUG_DATUM.AppearanceCell.Options.UseTextOptions = True
        Me.colUG_DATUM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUG_DATUM.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_DATUM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUG_DATUM.FieldName = "UG_DATUM"
        Me.colUG_DATUM.Name = "colUG_DATUM"
        Me.colUG_DATUM.OptionsColumn.AllowEdit = False
        Me.colUG_DATUM.OptionsColumn.AllowFocus = False
        Me.colUG_DATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colUG_DATUM.Visible = True
        Me.colUG_DATUM.VisibleIndex = 3
        Me.colUG_DATUM.Width = 97
        'colUG_VD
        Me.colUG_VD.FieldName = "UG_VD"
        Me.colUG_VD.Name = "colUG_VD"
        Me.colUG_VD.OptionsColumn.AllowEdit = False
        Me.colUG_VD.OptionsColumn.AllowFocus = False
        Me.colUG_VD.OptionsColumn.ShowInCustomizationForm = False
        'colUG_VDOpis
        Me.colUG_VDOpis.FieldName = "UG_VDOpis"
        Me.colUG_VDOpis.Name = "colUG_VDOpis"
        Me.colUG_VDOpis.OptionsColumn.AllowEdit = False
        Me.colUG_VDOpis.OptionsColumn.AllowFocus = False
        Me.colUG_VDOpis.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colUG_VDOpis.Visible = True
        Me.colUG_VDOpis.VisibleIndex = 4
        Me.colUG_VDOpis.Width = 97
        'colUG_ENTITET
        Me.colUG_ENTITET.FieldName = "UG_ENTITET"
        Me.colUG_ENTITET.Name = "colUG_ENTITET"
        Me.colUG_ENTITET.OptionsColumn.AllowEdit = False
        Me.colUG_ENTITET.OptionsColumn.AllowFocus = False
        Me.colUG_ENTITET.OptionsColumn.ShowInCustomizationForm = False
        Me.colUG_ENTITET.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_NALOG
        Me.colUG_NALOG.FieldName = "UG_NALOG"
        Me.colUG_NALOG.Name = "colUG_NALOG"
        Me.colUG_NALOG.OptionsColumn.AllowEdit = False
        Me.colUG_NALOG.OptionsColumn.AllowFocus = False
        Me.colUG_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUG_NALOG.Visible = True
        Me.colUG_NALOG.VisibleIndex = 7
        Me.colUG_NALOG.Width = 105
        'colUG_PARTNER
        Me.colUG_PARTNER.FieldName = "UG_PARTNER"
        Me.colUG_PARTNER.Name = "colUG_PARTNER"
        Me.colUG_PARTNER.OptionsColumn.AllowEdit = False
        Me.colUG_PARTNER.OptionsColumn.AllowFocus = False
        Me.colUG_PARTNER.OptionsColumn.ShowInCustomizationForm = False
        Me.colUG_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colPartner
        Me.colPartner.FieldName = "Partner"
        Me.colPartner.Name = "colPartner"
        Me.colPartner.OptionsColumn.AllowEdit = False
        Me.colPartner.OptionsColumn.AllowFocus = False
        Me.colPartner.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPartner.Visible = True
        Me.colPartner.VisibleIndex = 2
        Me.colPartner.Width = 97
        'colUG_OBRJED
        Me.colUG_OBRJED.FieldName = "UG_OBRJED"
        Me.colUG_OBRJED.Name = "colUG_OBRJED"
        Me.colUG_OBRJED.OptionsColumn.AllowEdit = False
        Me.colUG_OBRJED.OptionsColumn.AllowFocus = False
        Me.colUG_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUG_OBRJED.Width = 79
        'colUG_BRUTOII
        Me.colUG_BRUTOII.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_BRUTOII.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_BRUTOII.DisplayFormat.FormatString = "n2"
        Me.colUG_BRUTOII.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_BRUTOII.FieldName = "UG_BRUTOII"
        Me.colUG_BRUTOII.Name = "colUG_BRUTOII"
        Me.colUG_BRUTOII.OptionsColumn.AllowEdit = False
        Me.colUG_BRUTOII.OptionsColumn.AllowFocus = False
        Me.colUG_BRUTOII.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_PORN
        Me.colUG_PORN.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_PORN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_PORN.DisplayFormat.FormatString = "n2"
        Me.colUG_PORN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_PORN.FieldName = "UG_PORN"
        Me.colUG_PORN.Name = "colUG_PORN"
        Me.colUG_PORN.OptionsColumn.AllowEdit = False
        Me.colUG_PORN.OptionsColumn.AllowFocus = False
        Me.colUG_PORN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_PORV
        Me.colUG_PORV.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_PORV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_PORV.DisplayFormat.FormatString = "n2"
        Me.colUG_PORV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_PORV.FieldName = "UG_PORV"
        Me.colUG_PORV.Name = "colUG_PORV"
        Me.colUG_PORV.OptionsColumn.AllowEdit = False
        Me.colUG_PORV.OptionsColumn.AllowFocus = False
        Me.colUG_PORV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_PIOPOSTO
        Me.colUG_PIOPOSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_PIOPOSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_PIOPOSTO.DisplayFormat.FormatString = "n2"
        Me.colUG_PIOPOSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_PIOPOSTO.FieldName = "UG_PIOPOSTO"
        Me.colUG_PIOPOSTO.Name = "colUG_PIOPOSTO"
        Me.colUG_PIOPOSTO.OptionsColumn.AllowEdit = False
        Me.colUG_PIOPOSTO.OptionsColumn.AllowFocus = False
        Me.colUG_PIOPOSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_PIOIZNOS
        Me.colUG_PIOIZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_PIOIZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_PIOIZNOS.DisplayFormat.FormatString = "n2"
        Me.colUG_PIOIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_PIOIZNOS.FieldName = "UG_PIOIZNOS"
        Me.colUG_PIOIZNOS.Name = "colUG_PIOIZNOS"
        Me.colUG_PIOIZNOS.OptionsColumn.AllowEdit = False
        Me.colUG_PIOIZNOS.OptionsColumn.AllowFocus = False
        Me.colUG_PIOIZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_BRUTO
        Me.colUG_BRUTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_BRUTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_BRUTO.DisplayFormat.FormatString = "n2"
        Me.colUG_BRUTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_BRUTO.FieldName = "UG_BRUTO"
        Me.colUG_BRUTO.Name = "colUG_BRUTO"
        Me.colUG_BRUTO.OptionsColumn.AllowEdit = False
        Me.colUG_BRUTO.OptionsColumn.AllowFocus = False
        Me.colUG_BRUTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUG_BRUTO.Visible = True
        Me.colUG_BRUTO.VisibleIndex = 5
        Me.colUG_BRUTO.Width = 97
        'colUG_OLAKSICAPOSTO
        Me.colUG_OLAKSICAPOSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_OLAKSICAPOSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_OLAKSICAPOSTO.DisplayFormat.FormatString = "n2"
        Me.colUG_OLAKSICAPOSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_OLAKSICAPOSTO.FieldName = "UG_OLAKSICAPOSTO"
        Me.colUG_OLAKSICAPOSTO.Name = "colUG_OLAKSICAPOSTO"
        Me.colUG_OLAKSICAPOSTO.OptionsColumn.AllowEdit = False
        Me.colUG_OLAKSICAPOSTO.OptionsColumn.AllowFocus = False
        Me.colUG_OLAKSICAPOSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_OLAKSICAIZNOS
        Me.colUG_OLAKSICAIZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_OLAKSICAIZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_OLAKSICAIZNOS.DisplayFormat.FormatString = "n2"
        Me.colUG_OLAKSICAIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_OLAKSICAIZNOS.FieldName = "UG_OLAKSICAIZNOS"
        Me.colUG_OLAKSICAIZNOS.Name = "colUG_OLAKSICAIZNOS"
        Me.colUG_OLAKSICAIZNOS.OptionsColumn.AllowEdit = False
        Me.colUG_OLAKSICAIZNOS.OptionsColumn.AllowFocus = False
        Me.colUG_OLAKSICAIZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_OSNOVICA
        Me.colUG_OSNOVICA.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_OSNOVICA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_OSNOVICA.DisplayFormat.FormatString = "n2"
        Me.colUG_OSNOVICA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_OSNOVICA.FieldName = "UG_OSNOVICA"
        Me.colUG_OSNOVICA.Name = "colUG_OSNOVICA"
        Me.colUG_OSNOVICA.OptionsColumn.AllowEdit = False
        Me.colUG_OSNOVICA.OptionsColumn.AllowFocus = False
        Me.colUG_OSNOVICA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_ZDRPOSTO
        Me.colUG_ZDRPOSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_ZDRPOSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_ZDRPOSTO.DisplayFormat.FormatString = "n2"
        Me.colUG_ZDRPOSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_ZDRPOSTO.FieldName = "UG_ZDRPOSTO"
        Me.colUG_ZDRPOSTO.Name = "colUG_ZDRPOSTO"
        Me.colUG_ZDRPOSTO.OptionsColumn.AllowEdit = False
        Me.colUG_ZDRPOSTO.OptionsColumn.AllowFocus = False
        Me.colUG_ZDRPOSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_ZDRIZNOS
        Me.colUG_ZDRIZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_ZDRIZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_ZDRIZNOS.DisplayFormat.FormatString = "n2"
        Me.colUG_ZDRIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_ZDRIZNOS.FieldName = "UG_ZDRIZNOS"
        Me.colUG_ZDRIZNOS.Name = "colUG_ZDRIZNOS"
        Me.colUG_ZDRIZNOS.OptionsColumn.AllowEdit = False
        Me.colUG_ZDRIZNOS.OptionsColumn.AllowFocus = False
        Me.colUG_ZDRIZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_OSNOVICAPOREZ
        Me.colUG_OSNOVICAPOREZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_OSNOVICAPOREZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_OSNOVICAPOREZ.DisplayFormat.FormatString = "n2"
        Me.colUG_OSNOVICAPOREZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_OSNOVICAPOREZ.FieldName = "UG_OSNOVICAPOREZ"
        Me.colUG_OSNOVICAPOREZ.Name = "colUG_OSNOVICAPOREZ"
        Me.colUG_OSNOVICAPOREZ.OptionsColumn.AllowEdit = False
        Me.colUG_OSNOVICAPOREZ.OptionsColumn.AllowFocus = False
        Me.colUG_OSNOVICAPOREZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_POREZPOSTO
        Me.colUG_POREZPOSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_POREZPOSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_POREZPOSTO.DisplayFormat.FormatString = "n2"
        Me.colUG_POREZPOSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_POREZPOSTO.FieldName = "UG_POREZPOSTO"
        Me.colUG_POREZPOSTO.Name = "colUG_POREZPOSTO"
        Me.colUG_POREZPOSTO.OptionsColumn.AllowEdit = False
        Me.colUG_POREZPOSTO.OptionsColumn.AllowFocus = False
        Me.colUG_POREZPOSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_POREZIZNOS
        Me.colUG_POREZIZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_POREZIZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_POREZIZNOS.DisplayFormat.FormatString = "n2"
        Me.colUG_POREZIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_POREZIZNOS.FieldName = "UG_POREZIZNOS"
        Me.colUG_POREZIZNOS.Name = "colUG_POREZIZNOS"
        Me.colUG_POREZIZNOS.OptionsColumn.AllowEdit = False
        Me.colUG_POREZIZNOS.OptionsColumn.AllowFocus = False
        Me.colUG_POREZIZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_NETO
        Me.colUG_NETO.AppearanceHeader.Options.UseTextOptions = True
        Me.colUG_NETO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUG_NETO.DisplayFormat.FormatString = "n2"
        Me.colUG_NETO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUG_NETO.FieldName = "UG_NETO"
        Me.colUG_NETO.Name = "colUG_NETO"
        Me.colUG_NETO.OptionsColumn.AllowEdit = False
        Me.colUG_NETO.OptionsColumn.AllowFocus = False
        Me.colUG_NETO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUG_NETO.Visible = True
        Me.colUG_NETO.VisibleIndex = 6
        Me.colUG_NETO.Width = 112
        'colObrJed
        Me.colObrJed.FieldName = "ObrJed"
        Me.colObrJed.Name = "colObrJed"
        Me.colObrJed.OptionsColumn.AllowEdit = False
        Me.colObrJed.OptionsColumn.AllowFocus = False
        Me.colObrJed.OptionsColumn.ShowInCustomizationForm = False
        Me.colObrJed.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colEntitet
        Me.colEntitet.FieldName = "Entitet"
        Me.colEntitet.Name = "colEntitet"
        Me.colEntitet.OptionsColumn.AllowEdit = False
        Me.colEntitet.OptionsColumn.AllowFocus = False
        Me.colEntitet.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_DDC
        Me.colUG_DDC.FieldName = "UG_DDC"
        Me.colUG_DDC.Name = "colUG_DDC"
        Me.colUG_DDC.OptionsColumn.AllowEdit = False
        Me.colUG_DDC.OptionsColumn.AllowFocus = False
        'colUG_NAPOMENA
        Me.colUG_NAPOMENA.Caption = "nap"
        Me.colUG_NAPOMENA.FieldName = "UG_NAPOMENA"
        Me.colUG_NAPOMENA.Name = "colUG_NAPOMENA"
        Me.colUG_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colUG_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colUG_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_DATUMZAVRSETKA
        Me.colUG_DATUMZAVRSETKA.Caption = "datum zavrsetka"
        Me.colUG_DATUMZAVRSETKA.DisplayFormat.FormatString = "d"
        Me.colUG_DATUMZAVRSETKA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colUG_DATUMZAVRSETKA.FieldName = "UG_DATUMZAVRSETKA"
        Me.colUG_DATUMZAVRSETKA.Name = "colUG_DATUMZAVRSETKA"
        Me.colUG_DATUMZAVRSETKA.OptionsColumn.AllowEdit = False
        Me.colUG_DATUMZAVRSETKA.OptionsColumn.AllowFocus = False
        Me.colUG_DATUMZAVRSETKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_DATUMISPLATE
        Me.colUG_DATUMISPLATE.Caption = "datum isplate"
        Me.colUG_DATUMISPLATE.DisplayFormat.FormatString = "d"
        Me.colUG_DATUMISPLATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colUG_DATUMISPLATE.FieldName = "UG_DATUMISPLATE"
        Me.colUG_DATUMISPLATE.Name = "colUG_DATUMISPLATE"
        Me.colUG_DATUMISPLATE.OptionsColumn.AllowEdit = False
        Me.colUG_DATUMISPLATE.OptionsColumn.AllowFocus = False
        Me.colUG_DATUMISPLATE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_NAZIVPOSLA
        Me.colUG_NAZIVPOSLA.Caption = "naziv posla"
        Me.colUG_NAZIVPOSLA.FieldName = "UG_NAZIVPOSLA"
        Me.colUG_NAZIVPOSLA.Name = "colUG_NAZIVPOSLA"
        Me.colUG_NAZIVPOSLA.OptionsColumn.AllowEdit = False
        Me.colUG_NAZIVPOSLA.OptionsColumn.AllowFocus = False
        Me.colUG_NAZIVPOSLA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'colUG_VRSTAPOSLA
        Me.colUG_VRSTAPOSLA.Caption = "vrsta"
        Me.colUG_VRSTAPOSLA.FieldName = "UG_VRSTAPOSLA"
        Me.colUG_VRSTAPOSLA.Name = "colUG_VRSTAPOSLA"
        Me.colUG_VRSTAPOSLA.OptionsColumn.AllowEdit = False
        Me.colUG_VRSTAPOSLA.OptionsColumn.AllowFocus = False
        Me.colUG_VRSTAPOSLA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        'xTC
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(80, 145)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(739, 561)
        Me.xTC.TabIndex = 14
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        'xTP1
        Me.xTP1.Controls.Add(Me.lblVrstaPosla)
        Me.xTP1.Controls.Add(Me.cboVrstaPosla)
        Me.xTP1.Controls.Add(Me.lblNazivPosla)
        Me.xTP1.Controls.Add(Me.txtNazivPosla)
        Me.xTP1.Controls.Add(Me.lblDatumIsplate)
        Me.xTP1.Controls.Add(Me.deDatumIsplate)
        Me.xTP1.Controls.Add(Me.lblDatumZavrsetka)
        Me.xTP1.Controls.Add(Me.deDatumZavrsetka)
        Me.xTP1.Controls.Add(Me.lblNapomena)
        Me.xTP1.Controls.Add(Me.txtNapomena)
        Me.xTP1.Controls.Add(Me.chkNerezidenti)
        Me.xTP1.Controls.Add(Me.ceNepogodePosto)
        Me.xTP1.Controls.Add(Me.ceVodaPosto)
        Me.xTP1.Controls.Add(Me.ceNeto)
        Me.xTP1.Controls.Add(Me.lblNeto)
        Me.xTP1.Controls.Add(Me.cePorezPosto)
        Me.xTP1.Controls.Add(Me.cePorez)
        Me.xTP1.Controls.Add(Me.lblPorez)
        Me.xTP1.Controls.Add(Me.ceOsnovicaPoreza)
        Me.xTP1.Controls.Add(Me.lblOsnovicaPoreza)
        Me.xTP1.Controls.Add(Me.ceZDRPosto)
        Me.xTP1.Controls.Add(Me.ceZDR)
        Me.xTP1.Controls.Add(Me.lblZdr)
        Me.xTP1.Controls.Add(Me.ceOsnovica)
        Me.xTP1.Controls.Add(Me.lblOsnovica)
        Me.xTP1.Controls.Add(Me.ceOlaksicaPosto)
        Me.xTP1.Controls.Add(Me.ceOlaksica)
        Me.xTP1.Controls.Add(Me.lblOlaksica)
        Me.xTP1.Controls.Add(Me.ceBruto)
        Me.xTP1.Controls.Add(Me.lblBruto)
        Me.xTP1.Controls.Add(Me.ceNepogode)
        Me.xTP1.Controls.Add(Me.lblNepogode)
        Me.xTP1.Controls.Add(Me.ceVoda)
        Me.xTP1.Controls.Add(Me.lblVoda)
        Me.xTP1.Controls.Add(Me.cePIOPosto)
        Me.xTP1.Controls.Add(Me.cePIO)
        Me.xTP1.Controls.Add(Me.lblPIO)
        Me.xTP1.Controls.Add(Me.lblObrJed)
        Me.xTP1.Controls.Add(Me.txtObrJed)
        Me.xTP1.Controls.Add(Me.lbnObrJed)
        Me.xTP1.Controls.Add(Me.lbnPartner)
        Me.xTP1.Controls.Add(Me.groupVrsta)
        Me.xTP1.Controls.Add(Me.rgEntiteti)
        Me.xTP1.Controls.Add(Me.ceBrutoII)
        Me.xTP1.Controls.Add(Me.lblBrutoII)
        Me.xTP1.Controls.Add(Me.lblDatum)
        Me.xTP1.Controls.Add(Me.deDatum)
        Me.xTP1.Controls.Add(Me.txtPartner)
        Me.xTP1.Controls.Add(Me.lblPartner)
        Me.xTP1.Controls.Add(Me.txtBroj)
        Me.xTP1.Controls.Add(Me.lblBroj)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(734, 536)
        Me.xTP1.Text = "XtraTabPage1"
        'lblVrstaPosla
        Me.lblVrstaPosla.Location = New System.Drawing.Point(553, 483)
        Me.lblVrstaPosla.Name = "lblVrstaPosla"
        Me.lblVrstaPosla.Size = New System.Drawing.Size(60, 13)
        Me.lblVrstaPosla.TabIndex = 49
        Me.lblVrstaPosla.Text = "lblVrstaPosla"
        'cboVrstaPosla
        Me.cboVrstaPosla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboVrstaPosla.EnterMoveNextControl = True
        Me.cboVrstaPosla.Location = New System.Drawing.Point(553, 506)
        Me.cboVrstaPosla.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboVrstaPosla.Name = "cboVrstaPosla"
        Me.cboVrstaPosla.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrstaPosla.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrstaPosla.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrstaPosla.Properties.DropDownRows = 5
        Me.cboVrstaPosla.Properties.NullText = ""
        Me.cboVrstaPosla.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboVrstaPosla.Properties.ShowFooter = False
        Me.cboVrstaPosla.Properties.ShowHeader = False
        Me.cboVrstaPosla.Size = New System.Drawing.Size(129, 20)
        Me.cboVrstaPosla.TabIndex = 44
        'lblNazivPosla
        Me.lblNazivPosla.Location = New System.Drawing.Point(71, 509)
        Me.lblNazivPosla.Name = "lblNazivPosla"
        Me.lblNazivPosla.Size = New System.Drawing.Size(61, 13)
        Me.lblNazivPosla.TabIndex = 47
        Me.lblNazivPosla.Text = "lblNazivPosla"
        'txtNazivPosla
        Me.txtNazivPosla.EditValue = ""
        Me.txtNazivPosla.EnterMoveNextControl = True
        Me.txtNazivPosla.Location = New System.Drawing.Point(173, 506)
        Me.txtNazivPosla.Name = "txtNazivPosla"
        Me.txtNazivPosla.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNazivPosla.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNazivPosla.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNazivPosla.Properties.MaxLength = 50
        Me.txtNazivPosla.Size = New System.Drawing.Size(267, 20)
        Me.txtNazivPosla.TabIndex = 41
        'lblDatumIsplate
        Me.lblDatumIsplate.Location = New System.Drawing.Point(553, 431)
        Me.lblDatumIsplate.Name = "lblDatumIsplate"
        Me.lblDatumIsplate.Size = New System.Drawing.Size(74, 13)
        Me.lblDatumIsplate.TabIndex = 44
        Me.lblDatumIsplate.Text = "lblDatumIsplate"
        'deDatumIsplate
        Me.deDatumIsplate.EditValue = Nothing
        Me.deDatumIsplate.EnterMoveNextControl = True
        Me.deDatumIsplate.Location = New System.Drawing.Point(553, 454)
        Me.deDatumIsplate.Name = "deDatumIsplate"
        Me.deDatumIsplate.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumIsplate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumIsplate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumIsplate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumIsplate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumIsplate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumIsplate.Properties.Mask.EditMask = ""
        Me.deDatumIsplate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumIsplate.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumIsplate.Properties.NullDate = New Date(1939, 7, 7, 16, 54, 54, 0)
        Me.deDatumIsplate.Size = New System.Drawing.Size(127, 20)
        Me.deDatumIsplate.TabIndex = 43
        'lblDatumZavrsetka
        Me.lblDatumZavrsetka.Location = New System.Drawing.Point(553, 379)
        Me.lblDatumZavrsetka.Name = "lblDatumZavrsetka"
        Me.lblDatumZavrsetka.Size = New System.Drawing.Size(89, 13)
        Me.lblDatumZavrsetka.TabIndex = 42
        Me.lblDatumZavrsetka.Text = "lblDatumZavrsetka"
        'deDatumZavrsetka
        Me.deDatumZavrsetka.EditValue = Nothing
        Me.deDatumZavrsetka.EnterMoveNextControl = True
        Me.deDatumZavrsetka.Location = New System.Drawing.Point(553, 402)
        Me.deDatumZavrsetka.Name = "deDatumZavrsetka"
        Me.deDatumZavrsetka.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumZavrsetka.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumZavrsetka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumZavrsetka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumZavrsetka.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumZavrsetka.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumZavrsetka.Properties.Mask.EditMask = ""
        Me.deDatumZavrsetka.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumZavrsetka.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumZavrsetka.Properties.NullDate = New Date(1939, 7, 7, 16, 54, 54, 0)
        Me.deDatumZavrsetka.Size = New System.Drawing.Size(127, 20)
        Me.deDatumZavrsetka.TabIndex = 42
        'lblNapomena
        Me.lblNapomena.Location = New System.Drawing.Point(71, 483)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 41
        Me.lblNapomena.Text = "lblNapomena"
        'txtNapomena
        Me.txtNapomena.EditValue = ""
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(173, 480)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNapomena.Properties.MaxLength = 50
        Me.txtNapomena.Size = New System.Drawing.Size(267, 20)
        Me.txtNapomena.TabIndex = 40
        'chkNerezidenti
        Me.chkNerezidenti.EnterMoveNextControl = True
        Me.chkNerezidenti.Location = New System.Drawing.Point(512, 26)
        Me.chkNerezidenti.MenuManager = Me.BarManager1
        Me.chkNerezidenti.Name = "chkNerezidenti"
        Me.chkNerezidenti.Properties.Caption = "chkNerezidenti"
        Me.chkNerezidenti.Size = New System.Drawing.Size(124, 19)
        Me.chkNerezidenti.TabIndex = 40
        Me.chkNerezidenti.TabStop = False
        'BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnKopiraj, Me.btnPrintAUG1031, Me.btnPrintASD1032, Me.btnPrintDL2, Me.btnPrintDL3, Me.btnPrintPDN, Me.btnExportAUG10311, Me.btnExportAUG10312, Me.btnExportASD1032, Me.btnPrintEvidencija, Me.btnUgovoriTemplate, Me.btnPrintAPR1036, Me.btnPrintJS3320})
        Me.BarManager1.MaxItemId = 13
        'barDockControlTop
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(865, 0)
        'barDockControlBottom
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 659)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(865, 0)
        'barDockControlLeft
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 659)
        'barDockControlRight
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(865, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 659)
        'btnKopiraj
        Me.btnKopiraj.Caption = "btnKopiraj"
        Me.btnKopiraj.Id = 0
        Me.btnKopiraj.Name = "btnKopiraj"
        'btnPrintAUG1031
        Me.btnPrintAUG1031.Caption = "btnPrintAUG1031"
        Me.btnPrintAUG1031.Id = 1
        Me.btnPrintAUG1031.Name = "btnPrintAUG1031"
        'btnPrintASD1032
        Me.btnPrintASD1032.Caption = "btnPrintASD1032"
        Me.btnPrintASD1032.Id = 2
        Me.btnPrintASD1032.Name = "btnPrintASD1032"
        'btnPrintDL2
        Me.btnPrintDL2.Caption = "btnPrintDL2"
        Me.btnPrintDL2.Id = 3
        Me.btnPrintDL2.Name = "btnPrintDL2"
        'btnPrintDL3
        Me.btnPrintDL3.Caption = "btnPrintDL3"
        Me.btnPrintDL3.Id = 4
        Me.btnPrintDL3.Name = "btnPrintDL3"
        'btnPrintPDN
        Me.btnPrintPDN.Caption = "btnPrintPDN"
        Me.btnPrintPDN.Id = 5
        Me.btnPrintPDN.Name = "btnPrintPDN"
        'btnExportAUG10311
        Me.btnExportAUG10311.Caption = "btnExportAUG10311"
        Me.btnExportAUG10311.Id = 6
        Me.btnExportAUG10311.Name = "btnExportAUG10311"
        'btnExportAUG10312
        Me.btnExportAUG10312.Caption = "btnExportAUG10312"
        Me.btnExportAUG10312.Id = 7
        Me.btnExportAUG10312.Name = "btnExportAUG10312"
        'btnExportASD1032
        Me.btnExportASD1032.Caption = "btnExportASD1032"
        Me.btnExportASD1032.Id = 8
        Me.btnExportASD1032.Name = "btnExportASD1032"
        'btnPrintEvidencija
        Me.btnPrintEvidencija.Caption = "btnPrintEvidencija"
        Me.btnPrintEvidencija.Id = 9
        Me.btnPrintEvidencija.Name = "btnPrintEvidencija"
        'btnUgovoriTemplate
        Me.btnUgovoriTemplate.Caption = "btnUgovoriTemplate"
        Me.btnUgovoriTemplate.Id = 10
        Me.btnUgovoriTemplate.Name = "btnUgovoriTemplate"
        'btnPrintAPR1036
        Me.btnPrintAPR1036.Caption = "APR-1036"
        Me.btnPrintAPR1036.Id = 11
        Me.btnPrintAPR1036.Name = "btnPrintAPR1036"
        'btnNovi
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.DropDownControl = Me.PopupNovi
        Me.btnNovi.Location = New System.Drawing.Point(757, 461)
        Me.btnNovi.MenuManager = Me.BarManager1
        Me.btnNovi.Name = "btnNovi"
        Me.BarManager1.SetPopupContextMenu(Me.btnNovi, Me.PopupNovi)
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 6
        Me.btnNovi.Text = "novi"
        'PopupNovi
        Me.PopupNovi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnKopiraj)})
        Me.PopupNovi.Manager = Me.BarManager1
        Me.PopupNovi.Name = "PopupNovi"
        'btnPrintaj
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.DropDownControl = Me.PopupPrint
        Me.btnPrintaj.Location = New System.Drawing.Point(757, 575)
        Me.btnPrintaj.MenuManager = Me.BarManager1
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.BarManager1.SetPopupContextMenu(Me.btnPrintaj, Me.PopupPrint)
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 9
        Me.btnPrintaj.Text = "isfajlaj"
        'PopupPrint
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintAUG1031), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintASD1032), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintPDN), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintAPR1036), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintJS3320), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintDL2, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintDL3), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportAUG10311, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportAUG10312), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportASD1032), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintEvidencija, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUgovoriTemplate)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        'ceNepogodePosto
        Me.ceNepogodePosto.EnterMoveNextControl = True
        Me.ceNepogodePosto.Location = New System.Drawing.Point(173, 272)
        Me.ceNepogodePosto.Name = "ceNepogodePosto"
        Me.ceNepogodePosto.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.ceNepogodePosto.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.ceNepogodePosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNepogodePosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNepogodePosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNepogodePosto.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNepogodePosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNepogodePosto.Properties.EditFormat.FormatString = "n2"
        Me.ceNepogodePosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNepogodePosto.Properties.Mask.EditMask = "n2"
        Me.ceNepogodePosto.Size = New System.Drawing.Size(127, 20)
        Me.ceNepogodePosto.TabIndex = 21
        'ceVodaPosto
        Me.ceVodaPosto.EnterMoveNextControl = True
        Me.ceVodaPosto.Location = New System.Drawing.Point(173, 246)
        Me.ceVodaPosto.Name = "ceVodaPosto"
        Me.ceVodaPosto.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.ceVodaPosto.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.ceVodaPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVodaPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVodaPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVodaPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVodaPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVodaPosto.Properties.EditFormat.FormatString = "n2"
        Me.ceVodaPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVodaPosto.Properties.Mask.EditMask = "n2"
        Me.ceVodaPosto.Size = New System.Drawing.Size(127, 20)
        Me.ceVodaPosto.TabIndex = 18
        'ceNeto
        Me.ceNeto.EnterMoveNextControl = True
        Me.ceNeto.Location = New System.Drawing.Point(313, 454)
        Me.ceNeto.Name = "ceNeto"
        Me.ceNeto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNeto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNeto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNeto.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNeto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNeto.Properties.EditFormat.FormatString = "n2"
        Me.ceNeto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNeto.Properties.Mask.EditMask = "n2"
        Me.ceNeto.Size = New System.Drawing.Size(127, 20)
        Me.ceNeto.TabIndex = 39
        'lblNeto
        Me.lblNeto.Location = New System.Drawing.Point(71, 457)
        Me.lblNeto.Name = "lblNeto"
        Me.lblNeto.Size = New System.Drawing.Size(33, 13)
        Me.lblNeto.TabIndex = 38
        Me.lblNeto.Text = "lblNeto"
        'cePorezPosto
        Me.cePorezPosto.EnterMoveNextControl = True
        Me.cePorezPosto.Location = New System.Drawing.Point(173, 428)
        Me.cePorezPosto.Name = "cePorezPosto"
        Me.cePorezPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePorezPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePorezPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePorezPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.cePorezPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePorezPosto.Properties.EditFormat.FormatString = "n2"
        Me.cePorezPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePorezPosto.Properties.Mask.EditMask = "n2"
        Me.cePorezPosto.Size = New System.Drawing.Size(127, 20)
        Me.cePorezPosto.TabIndex = 36
        'cePorez
        Me.cePorez.Enabled = False
        Me.cePorez.EnterMoveNextControl = True
        Me.cePorez.Location = New System.Drawing.Point(313, 428)
        Me.cePorez.Name = "cePorez"
        Me.cePorez.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.cePorez.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cePorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePorez.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePorez.Properties.DisplayFormat.FormatString = "n2"
        Me.cePorez.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePorez.Properties.EditFormat.FormatString = "n2"
        Me.cePorez.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePorez.Properties.Mask.EditMask = "n2"
        Me.cePorez.Size = New System.Drawing.Size(127, 20)
        Me.cePorez.TabIndex = 37
        'lblPorez
        Me.lblPorez.Location = New System.Drawing.Point(71, 431)
        Me.lblPorez.Name = "lblPorez"
        Me.lblPorez.Size = New System.Drawing.Size(37, 13)
        Me.lblPorez.TabIndex = 35
        Me.lblPorez.Text = "lblPorez"
        'ceOsnovicaPoreza
        Me.ceOsnovicaPoreza.Enabled = False
        Me.ceOsnovicaPoreza.EnterMoveNextControl = True
        Me.ceOsnovicaPoreza.Location = New System.Drawing.Point(313, 402)
        Me.ceOsnovicaPoreza.Name = "ceOsnovicaPoreza"
        Me.ceOsnovicaPoreza.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.ceOsnovicaPoreza.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.ceOsnovicaPoreza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOsnovicaPoreza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOsnovicaPoreza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceOsnovicaPoreza.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOsnovicaPoreza.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaPoreza.Properties.EditFormat.FormatString = "n2"
        Me.ceOsnovicaPoreza.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovicaPoreza.Properties.Mask.EditMask = "n2"
        Me.ceOsnovicaPoreza.Size = New System.Drawing.Size(127, 20)
        Me.ceOsnovicaPoreza.TabIndex = 34
        'lblOsnovicaPoreza
        Me.lblOsnovicaPoreza.Location = New System.Drawing.Point(71, 405)
        Me.lblOsnovicaPoreza.Name = "lblOsnovicaPoreza"
        Me.lblOsnovicaPoreza.Size = New System.Drawing.Size(87, 13)
        Me.lblOsnovicaPoreza.TabIndex = 33
        Me.lblOsnovicaPoreza.Text = "lblOsnovicaPoreza"
        'ceZDRPosto
        Me.ceZDRPosto.EnterMoveNextControl = True
        Me.ceZDRPosto.Location = New System.Drawing.Point(173, 376)
        Me.ceZDRPosto.Name = "ceZDRPosto"
        Me.ceZDRPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceZDRPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceZDRPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceZDRPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.ceZDRPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceZDRPosto.Properties.EditFormat.FormatString = "n2"
        Me.ceZDRPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceZDRPosto.Properties.Mask.EditMask = "n2"
        Me.ceZDRPosto.Size = New System.Drawing.Size(127, 20)
        Me.ceZDRPosto.TabIndex = 31
        'ceZDR
        Me.ceZDR.Enabled = False
        Me.ceZDR.EnterMoveNextControl = True
        Me.ceZDR.Location = New System.Drawing.Point(313, 376)
        Me.ceZDR.Name = "ceZDR"
        Me.ceZDR.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.ceZDR.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.ceZDR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceZDR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceZDR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceZDR.Properties.DisplayFormat.FormatString = "n2"
        Me.ceZDR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceZDR.Properties.EditFormat.FormatString = "n2"
        Me.ceZDR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceZDR.Properties.Mask.EditMask = "n2"
        Me.ceZDR.Size = New System.Drawing.Size(127, 20)
        Me.ceZDR.TabIndex = 32
        'lblZdr
        Me.lblZdr.Location = New System.Drawing.Point(71, 379)
        Me.lblZdr.Name = "lblZdr"
        Me.lblZdr.Size = New System.Drawing.Size(26, 13)
        Me.lblZdr.TabIndex = 30
        Me.lblZdr.Text = "lblZdr"
        'ceOsnovica
        Me.ceOsnovica.Enabled = False
        Me.ceOsnovica.EnterMoveNextControl = True
        Me.ceOsnovica.Location = New System.Drawing.Point(313, 350)
        Me.ceOsnovica.Name = "ceOsnovica"
        Me.ceOsnovica.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.ceOsnovica.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.ceOsnovica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOsnovica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOsnovica.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceOsnovica.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOsnovica.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovica.Properties.EditFormat.FormatString = "n2"
        Me.ceOsnovica.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOsnovica.Properties.Mask.EditMask = "n2"
        Me.ceOsnovica.Size = New System.Drawing.Size(127, 20)
        Me.ceOsnovica.TabIndex = 29
        'lblOsnovica
        Me.lblOsnovica.Location = New System.Drawing.Point(71, 353)
        Me.lblOsnovica.Name = "lblOsnovica"
        Me.lblOsnovica.Size = New System.Drawing.Size(54, 13)
        Me.lblOsnovica.TabIndex = 28
        Me.lblOsnovica.Text = "lblOsnovica"
        'ceOlaksicaPosto
        Me.ceOlaksicaPosto.EnterMoveNextControl = True
        Me.ceOlaksicaPosto.Location = New System.Drawing.Point(173, 324)
        Me.ceOlaksicaPosto.Name = "ceOlaksicaPosto"
        Me.ceOlaksicaPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOlaksicaPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOlaksicaPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceOlaksicaPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOlaksicaPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOlaksicaPosto.Properties.EditFormat.FormatString = "n2"
        Me.ceOlaksicaPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOlaksicaPosto.Properties.Mask.EditMask = "n2"
        Me.ceOlaksicaPosto.Size = New System.Drawing.Size(127, 20)
        Me.ceOlaksicaPosto.TabIndex = 26
        'ceOlaksica
        Me.ceOlaksica.Enabled = False
        Me.ceOlaksica.EnterMoveNextControl = True
        Me.ceOlaksica.Location = New System.Drawing.Point(313, 324)
        Me.ceOlaksica.Name = "ceOlaksica"
        Me.ceOlaksica.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.ceOlaksica.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.ceOlaksica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceOlaksica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceOlaksica.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceOlaksica.Properties.DisplayFormat.FormatString = "n2"
        Me.ceOlaksica.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOlaksica.Properties.EditFormat.FormatString = "n2"
        Me.ceOlaksica.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceOlaksica.Properties.Mask.EditMask = "n2"
        Me.ceOlaksica.Size = New System.Drawing.Size(127, 20)
        Me.ceOlaksica.TabIndex = 27
        'lblOlaksica
        Me.lblOlaksica.Location = New System.Drawing.Point(71, 327)
        Me.lblOlaksica.Name = "lblOlaksica"
        Me.lblOlaksica.Size = New System.Drawing.Size(49, 13)
        Me.lblOlaksica.TabIndex = 25
        Me.lblOlaksica.Text = "lblOlaksica"
        'ceBruto
        Me.ceBruto.EnterMoveNextControl = True
        Me.ceBruto.Location = New System.Drawing.Point(313, 298)
        Me.ceBruto.Name = "ceBruto"
        Me.ceBruto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceBruto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceBruto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceBruto.Properties.DisplayFormat.FormatString = "n2"
        Me.ceBruto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBruto.Properties.EditFormat.FormatString = "n2"
        Me.ceBruto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBruto.Properties.Mask.EditMask = "n2"
        Me.ceBruto.Size = New System.Drawing.Size(127, 20)
        Me.ceBruto.TabIndex = 24
        'lblBruto
        Me.lblBruto.Location = New System.Drawing.Point(71, 301)
        Me.lblBruto.Name = "lblBruto"
        Me.lblBruto.Size = New System.Drawing.Size(36, 13)
        Me.lblBruto.TabIndex = 23
        Me.lblBruto.Text = "lblBruto"
        'ceNepogode
        Me.ceNepogode.Enabled = False
        Me.ceNepogode.EnterMoveNextControl = True
        Me.ceNepogode.Location = New System.Drawing.Point(313, 272)
        Me.ceNepogode.Name = "ceNepogode"
        Me.ceNepogode.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.ceNepogode.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.ceNepogode.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNepogode.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNepogode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNepogode.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNepogode.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNepogode.Properties.EditFormat.FormatString = "n2"
        Me.ceNepogode.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNepogode.Properties.Mask.EditMask = "n2"
        Me.ceNepogode.Size = New System.Drawing.Size(127, 20)
        Me.ceNepogode.TabIndex = 22
        'lblNepogode
        Me.lblNepogode.Location = New System.Drawing.Point(71, 275)
        Me.lblNepogode.Name = "lblNepogode"
        Me.lblNepogode.Size = New System.Drawing.Size(59, 13)
        Me.lblNepogode.TabIndex = 20
        Me.lblNepogode.Text = "lblNepogode"
        'ceVoda
        Me.ceVoda.Enabled = False
        Me.ceVoda.EnterMoveNextControl = True
        Me.ceVoda.Location = New System.Drawing.Point(313, 246)
        Me.ceVoda.Name = "ceVoda"
        Me.ceVoda.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.ceVoda.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.ceVoda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVoda.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVoda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVoda.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVoda.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVoda.Properties.EditFormat.FormatString = "n2"
        Me.ceVoda.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVoda.Properties.Mask.EditMask = "n2"
        Me.ceVoda.Size = New System.Drawing.Size(127, 20)
        Me.ceVoda.TabIndex = 19
        'lblVoda
        Me.lblVoda.Location = New System.Drawing.Point(71, 249)
        Me.lblVoda.Name = "lblVoda"
        Me.lblVoda.Size = New System.Drawing.Size(34, 13)
        Me.lblVoda.TabIndex = 17
        Me.lblVoda.Text = "lblVoda"
        'cePIOPosto
        Me.cePIOPosto.EnterMoveNextControl = True
        Me.cePIOPosto.Location = New System.Drawing.Point(173, 220)
        Me.cePIOPosto.Name = "cePIOPosto"
        Me.cePIOPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePIOPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePIOPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePIOPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.cePIOPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePIOPosto.Properties.EditFormat.FormatString = "n2"
        Me.cePIOPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePIOPosto.Properties.Mask.EditMask = "n2"
        Me.cePIOPosto.Size = New System.Drawing.Size(127, 20)
        Me.cePIOPosto.TabIndex = 15
        'cePIO
        Me.cePIO.Enabled = False
        Me.cePIO.EnterMoveNextControl = True
        Me.cePIO.Location = New System.Drawing.Point(313, 220)
        Me.cePIO.Name = "cePIO"
        Me.cePIO.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.cePIO.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cePIO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePIO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePIO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePIO.Properties.DisplayFormat.FormatString = "n2"
        Me.cePIO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePIO.Properties.EditFormat.FormatString = "n2"
        Me.cePIO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePIO.Properties.Mask.EditMask = "n2"
        Me.cePIO.Size = New System.Drawing.Size(127, 20)
        Me.cePIO.TabIndex = 16
        'lblPIO
        Me.lblPIO.Location = New System.Drawing.Point(71, 223)
        Me.lblPIO.Name = "lblPIO"
        Me.lblPIO.Size = New System.Drawing.Size(28, 13)
        Me.lblPIO.TabIndex = 14
        Me.lblPIO.Text = "lblPIO"
        'lblObrJed
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(71, 169)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 9
        Me.lblObrJed.Text = "lblObrJed"
        'txtObrJed
        Me.txtObrJed.EditValue = ""
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(173, 166)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(127, 20)
        Me.txtObrJed.TabIndex = 10
        'lbnObrJed
        Me.lbnObrJed.Location = New System.Drawing.Point(313, 169)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 11
        Me.lbnObrJed.Text = "lbnObrJed"
        'lbnPartner
        Me.lbnPartner.Location = New System.Drawing.Point(313, 143)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
        Me.lbnPartner.TabIndex = 8
        Me.lbnPartner.Text = "lbnPartner"
        'groupVrsta
        Me.groupVrsta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupVrsta.Controls.Add(Me.rgVrsta)
        Me.groupVrsta.Location = New System.Drawing.Point(71, 68)
        Me.groupVrsta.Name = "groupVrsta"
        Me.groupVrsta.Size = New System.Drawing.Size(611, 66)
        Me.groupVrsta.TabIndex = 5
        Me.groupVrsta.TabStop = True
        Me.groupVrsta.Text = "GroupControl1"
        'rgVrsta
        Me.rgVrsta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgVrsta.EditValue = CType(0, Byte)
        Me.rgVrsta.EnterMoveNextControl = True
        Me.rgVrsta.Location = New System.Drawing.Point(2, 22)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrsta.Properties.Columns = 3
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "ug o djelu"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "ug autorski"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "ug ASD")})
        Me.rgVrsta.Size = New System.Drawing.Size(607, 42)
        Me.rgVrsta.TabIndex = 0
        'rgEntiteti
        Me.rgEntiteti.EditValue = CType(0, Short)
        Me.rgEntiteti.EnterMoveNextControl = True
        Me.rgEntiteti.Location = New System.Drawing.Point(356, 19)
        Me.rgEntiteti.Name = "rgEntiteti"
        Me.rgEntiteti.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgEntiteti.Properties.Appearance.Options.UseBackColor = True
        Me.rgEntiteti.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "FBiH"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "RS")})
        Me.rgEntiteti.Size = New System.Drawing.Size(127, 39)
        Me.rgEntiteti.TabIndex = 4
        'ceBrutoII
        Me.ceBrutoII.Enabled = False
        Me.ceBrutoII.EnterMoveNextControl = True
        Me.ceBrutoII.Location = New System.Drawing.Point(313, 194)
        Me.ceBrutoII.Name = "ceBrutoII"
        Me.ceBrutoII.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.ceBrutoII.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.ceBrutoII.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceBrutoII.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceBrutoII.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceBrutoII.Properties.DisplayFormat.FormatString = "n2"
        Me.ceBrutoII.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBrutoII.Properties.EditFormat.FormatString = "n2"
        Me.ceBrutoII.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBrutoII.Properties.Mask.EditMask = "n2"
        Me.ceBrutoII.Size = New System.Drawing.Size(127, 20)
        Me.ceBrutoII.TabIndex = 13
        'lblBrutoII
        Me.lblBrutoII.Location = New System.Drawing.Point(71, 197)
        Me.lblBrutoII.Name = "lblBrutoII"
        Me.lblBrutoII.Size = New System.Drawing.Size(44, 13)
        Me.lblBrutoII.TabIndex = 12
        Me.lblBrutoII.Text = "lblBrutoII"
        'lblDatum
        Me.lblDatum.Location = New System.Drawing.Point(71, 45)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        'deDatum
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(173, 42)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 54, 54, 0)
        Me.deDatum.Size = New System.Drawing.Size(127, 20)
        Me.deDatum.TabIndex = 3
        'txtPartner
        Me.txtPartner.EditValue = ""
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(173, 140)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 100
        Me.txtPartner.Size = New System.Drawing.Size(127, 20)
        Me.txtPartner.TabIndex = 7
        'lblPartner
        Me.lblPartner.Location = New System.Drawing.Point(71, 143)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 6
        Me.lblPartner.Text = "lblPartner"
        'txtBroj
        Me.txtBroj.EditValue = ""
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(173, 16)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(127, 20)
        Me.txtBroj.TabIndex = 1
        'lblBroj
        Me.lblBroj.Location = New System.Drawing.Point(71, 19)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        'comboOpcije
        Me.comboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOpcije.EnterMoveNextControl = True
        Me.comboOpcije.Location = New System.Drawing.Point(833, 86)
        Me.comboOpcije.Name = "comboOpcije"
        Me.comboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.comboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.comboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.comboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.comboOpcije.Properties.DropDownRows = 6
        Me.comboOpcije.Size = New System.Drawing.Size(20, 18)
        Me.comboOpcije.TabIndex = 23
        'cboGodinaOd
        Me.cboGodinaOd.EnterMoveNextControl = True
        Me.cboGodinaOd.Location = New System.Drawing.Point(12, 60)
        Me.cboGodinaOd.Name = "cboGodinaOd"
        Me.cboGodinaOd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboGodinaOd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboGodinaOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodinaOd.Properties.ImmediatePopup = True
        Me.cboGodinaOd.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboGodinaOd.Size = New System.Drawing.Size(96, 20)
        Me.cboGodinaOd.TabIndex = 24
        'GroupControlFinNalog
        Me.GroupControlFinNalog.Controls.Add(Me.btnOtkaziFinNalog)
        Me.GroupControlFinNalog.Controls.Add(Me.pcKnjizenje)
        Me.GroupControlFinNalog.Controls.Add(Me.btnKreiraj)
        Me.GroupControlFinNalog.Location = New System.Drawing.Point(2000, 63)
        Me.GroupControlFinNalog.Name = "GroupControlFinNalog"
        Me.GroupControlFinNalog.Size = New System.Drawing.Size(593, 446)
        Me.GroupControlFinNalog.TabIndex = 29
        Me.GroupControlFinNalog.Text = "GroupControlFinNalog"
        Me.GroupControlFinNalog.Visible = False
        'btnOtkaziFinNalog
        Me.btnOtkaziFinNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziFinNalog.Location = New System.Drawing.Point(5, 399)
        Me.btnOtkaziFinNalog.Name = "btnOtkaziFinNalog"
        Me.btnOtkaziFinNalog.Size = New System.Drawing.Size(92, 35)
        Me.btnOtkaziFinNalog.TabIndex = 34
        Me.btnOtkaziFinNalog.Text = "otkazI"
        'pcKnjizenje
        Me.pcKnjizenje.Controls.Add(Me.btnSaveScheme)
        Me.pcKnjizenje.Controls.Add(Me.btnLoadScheme)
        Me.pcKnjizenje.Controls.Add(Me.txtTROSAKDJE)
        Me.pcKnjizenje.Controls.Add(Me.txtTROSAKPorez)
        Me.pcKnjizenje.Controls.Add(Me.lblNetoT2)
        Me.pcKnjizenje.Controls.Add(Me.lblNetoT1)
        Me.pcKnjizenje.Controls.Add(Me.lblNETOT0)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakNETO2)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakNETO1)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaDJE)
        Me.pcKnjizenje.Controls.Add(Me.lblDjecijaZastita)
        Me.pcKnjizenje.Controls.Add(Me.lblTroskovi)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakVODA)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaVODA)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakNEPOG)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaNEPOG)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaPOREZ)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakNEZ)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaNEZ)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakZDR)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaZDR)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakPIO)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaPIO)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakNETO0)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaNETO)
        Me.pcKnjizenje.Controls.Add(Me.lblNakVODAST)
        Me.pcKnjizenje.Controls.Add(Me.lblNakNEPST)
        Me.pcKnjizenje.Controls.Add(Me.lblPOREZST)
        Me.pcKnjizenje.Controls.Add(Me.lblNEZST)
        Me.pcKnjizenje.Controls.Add(Me.lblZdrST)
        Me.pcKnjizenje.Controls.Add(Me.lblPIOST)
        Me.pcKnjizenje.Controls.Add(Me.lblObaveza)
        Me.pcKnjizenje.Controls.Add(Me.lblNazivobaveze)
        Me.pcKnjizenje.Controls.Add(Me.lblDefkonta)
        Me.pcKnjizenje.Controls.Add(Me.lblNetoST)
        Me.pcKnjizenje.Location = New System.Drawing.Point(5, 24)
        Me.pcKnjizenje.Name = "pcKnjizenje"
        Me.pcKnjizenje.Size = New System.Drawing.Size(583, 366)
        Me.pcKnjizenje.TabIndex = 120
        'btnSaveScheme
        Me.btnSaveScheme.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveScheme.Location = New System.Drawing.Point(491, 40)
        Me.btnSaveScheme.Name = "btnSaveScheme"
        Me.btnSaveScheme.Size = New System.Drawing.Size(87, 25)
        Me.btnSaveScheme.TabIndex = 34
        Me.btnSaveScheme.Text = "SaveScheme"
        'btnLoadScheme
        Me.btnLoadScheme.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLoadScheme.Location = New System.Drawing.Point(491, 9)
        Me.btnLoadScheme.Name = "btnLoadScheme"
        Me.btnLoadScheme.Size = New System.Drawing.Size(87, 25)
        Me.btnLoadScheme.TabIndex = 33
        Me.btnLoadScheme.Text = "LoadScheme"
        'txtTROSAKDJE
        Me.txtTROSAKDJE.EditValue = ""
        Me.txtTROSAKDJE.EnterMoveNextControl = True
        Me.txtTROSAKDJE.Location = New System.Drawing.Point(369, 298)
        Me.txtTROSAKDJE.Name = "txtTROSAKDJE"
        Me.txtTROSAKDJE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTROSAKDJE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTROSAKDJE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTROSAKDJE.Properties.MaxLength = 10
        Me.txtTROSAKDJE.Size = New System.Drawing.Size(120, 20)
        Me.txtTROSAKDJE.TabIndex = 29
        'txtTROSAKPorez
        Me.txtTROSAKPorez.EditValue = ""
        Me.txtTROSAKPorez.EnterMoveNextControl = True
        Me.txtTROSAKPorez.Location = New System.Drawing.Point(369, 220)
        Me.txtTROSAKPorez.Name = "txtTROSAKPorez"
        Me.txtTROSAKPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTROSAKPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTROSAKPorez.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTROSAKPorez.Properties.MaxLength = 10
        Me.txtTROSAKPorez.Size = New System.Drawing.Size(120, 20)
        Me.txtTROSAKPorez.TabIndex = 20
        'lblNetoT2
        Me.lblNetoT2.Location = New System.Drawing.Point(18, 145)
        Me.lblNetoT2.Name = "lblNetoT2"
        Me.lblNetoT2.Size = New System.Drawing.Size(27, 13)
        Me.lblNetoT2.TabIndex = 10
        Me.lblNetoT2.Text = "Neto:"
        'lblNetoT1
        Me.lblNetoT1.Location = New System.Drawing.Point(18, 120)
        Me.lblNetoT1.Name = "lblNetoT1"
        Me.lblNetoT1.Size = New System.Drawing.Size(27, 13)
        Me.lblNetoT1.TabIndex = 8
        Me.lblNetoT1.Text = "Neto:"
        'lblNETOT0
        Me.lblNETOT0.Location = New System.Drawing.Point(18, 97)
        Me.lblNETOT0.Name = "lblNETOT0"
        Me.lblNETOT0.Size = New System.Drawing.Size(27, 13)
        Me.lblNETOT0.TabIndex = 6
        Me.lblNETOT0.Text = "Neto:"
        'txtTrosakNETO2
        Me.txtTrosakNETO2.EditValue = ""
        Me.txtTrosakNETO2.EnterMoveNextControl = True
        Me.txtTrosakNETO2.Location = New System.Drawing.Point(369, 142)
        Me.txtTrosakNETO2.Name = "txtTrosakNETO2"
        Me.txtTrosakNETO2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakNETO2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakNETO2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrosakNETO2.Properties.MaxLength = 10
        Me.txtTrosakNETO2.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakNETO2.TabIndex = 11
        'txtTrosakNETO1
        Me.txtTrosakNETO1.EditValue = ""
        Me.txtTrosakNETO1.EnterMoveNextControl = True
        Me.txtTrosakNETO1.Location = New System.Drawing.Point(369, 116)
        Me.txtTrosakNETO1.Name = "txtTrosakNETO1"
        Me.txtTrosakNETO1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakNETO1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakNETO1.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrosakNETO1.Properties.MaxLength = 10
        Me.txtTrosakNETO1.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakNETO1.TabIndex = 9
        'txtObavezaDJE
        Me.txtObavezaDJE.EditValue = ""
        Me.txtObavezaDJE.EnterMoveNextControl = True
        Me.txtObavezaDJE.Location = New System.Drawing.Point(231, 298)
        Me.txtObavezaDJE.Name = "txtObavezaDJE"
        Me.txtObavezaDJE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaDJE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaDJE.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaDJE.Properties.MaxLength = 10
        Me.txtObavezaDJE.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaDJE.TabIndex = 28
        'lblDjecijaZastita
        Me.lblDjecijaZastita.Location = New System.Drawing.Point(18, 301)
        Me.lblDjecijaZastita.Name = "lblDjecijaZastita"
        Me.lblDjecijaZastita.Size = New System.Drawing.Size(75, 13)
        Me.lblDjecijaZastita.TabIndex = 27
        Me.lblDjecijaZastita.Text = "lblDjecijaZastita"
        'lblTroskovi
        Me.lblTroskovi.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTroskovi.Appearance.Options.UseFont = True
        Me.lblTroskovi.Location = New System.Drawing.Point(383, 46)
        Me.lblTroskovi.Name = "lblTroskovi"
        Me.lblTroskovi.Size = New System.Drawing.Size(62, 13)
        Me.lblTroskovi.TabIndex = 1
        Me.lblTroskovi.Text = "lblTroskovi"
        'txtTrosakVODA
        Me.txtTrosakVODA.EditValue = ""
        Me.txtTrosakVODA.EnterMoveNextControl = True
        Me.txtTrosakVODA.Location = New System.Drawing.Point(369, 272)
        Me.txtTrosakVODA.Name = "txtTrosakVODA"
        Me.txtTrosakVODA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakVODA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakVODA.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrosakVODA.Properties.MaxLength = 10
        Me.txtTrosakVODA.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakVODA.TabIndex = 26
        'txtObavezaVODA
        Me.txtObavezaVODA.EditValue = ""
        Me.txtObavezaVODA.EnterMoveNextControl = True
        Me.txtObavezaVODA.Location = New System.Drawing.Point(231, 272)
        Me.txtObavezaVODA.Name = "txtObavezaVODA"
        Me.txtObavezaVODA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaVODA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaVODA.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaVODA.Properties.MaxLength = 10
        Me.txtObavezaVODA.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaVODA.TabIndex = 25
        'txtTrosakNEPOG
        Me.txtTrosakNEPOG.EditValue = ""
        Me.txtTrosakNEPOG.EnterMoveNextControl = True
        Me.txtTrosakNEPOG.Location = New System.Drawing.Point(369, 246)
        Me.txtTrosakNEPOG.Name = "txtTrosakNEPOG"
        Me.txtTrosakNEPOG.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakNEPOG.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakNEPOG.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrosakNEPOG.Properties.MaxLength = 10
        Me.txtTrosakNEPOG.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakNEPOG.TabIndex = 23
        'txtObavezaNEPOG
        Me.txtObavezaNEPOG.EditValue = ""
        Me.txtObavezaNEPOG.EnterMoveNextControl = True
        Me.txtObavezaNEPOG.Location = New System.Drawing.Point(231, 246)
        Me.txtObavezaNEPOG.Name = "txtObavezaNEPOG"
        Me.txtObavezaNEPOG.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaNEPOG.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaNEPOG.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaNEPOG.Properties.MaxLength = 10
        Me.txtObavezaNEPOG.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaNEPOG.TabIndex = 22
        'txtObavezaPOREZ
        Me.txtObavezaPOREZ.EditValue = ""
        Me.txtObavezaPOREZ.EnterMoveNextControl = True
        Me.txtObavezaPOREZ.Location = New System.Drawing.Point(231, 220)
        Me.txtObavezaPOREZ.Name = "txtObavezaPOREZ"
        Me.txtObavezaPOREZ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaPOREZ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaPOREZ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaPOREZ.Properties.MaxLength = 10
        Me.txtObavezaPOREZ.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaPOREZ.TabIndex = 19
        'txtTrosakNEZ
        Me.txtTrosakNEZ.EditValue = ""
        Me.txtTrosakNEZ.EnterMoveNextControl = True
        Me.txtTrosakNEZ.Location = New System.Drawing.Point(369, 324)
        Me.txtTrosakNEZ.Name = "txtTrosakNEZ"
        Me.txtTrosakNEZ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakNEZ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakNEZ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrosakNEZ.Properties.MaxLength = 10
        Me.txtTrosakNEZ.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakNEZ.TabIndex = 32
        'txtObavezaNEZ
        Me.txtObavezaNEZ.EditValue = ""
        Me.txtObavezaNEZ.EnterMoveNextControl = True
        Me.txtObavezaNEZ.Location = New System.Drawing.Point(231, 324)
        Me.txtObavezaNEZ.Name = "txtObavezaNEZ"
        Me.txtObavezaNEZ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaNEZ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaNEZ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaNEZ.Properties.MaxLength = 10
        Me.txtObavezaNEZ.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaNEZ.TabIndex = 31
        'txtTrosakZDR
        Me.txtTrosakZDR.EditValue = ""
        Me.txtTrosakZDR.EnterMoveNextControl = True
        Me.txtTrosakZDR.Location = New System.Drawing.Point(369, 194)
        Me.txtTrosakZDR.Name = "txtTrosakZDR"
        Me.txtTrosakZDR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakZDR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakZDR.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrosakZDR.Properties.MaxLength = 10
        Me.txtTrosakZDR.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakZDR.TabIndex = 17
        'txtObavezaZDR
        Me.txtObavezaZDR.EditValue = ""
        Me.txtObavezaZDR.EnterMoveNextControl = True
        Me.txtObavezaZDR.Location = New System.Drawing.Point(231, 194)
        Me.txtObavezaZDR.Name = "txtObavezaZDR"
        Me.txtObavezaZDR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaZDR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaZDR.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaZDR.Properties.MaxLength = 10
        Me.txtObavezaZDR.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaZDR.TabIndex = 16
        'txtTrosakPIO
        Me.txtTrosakPIO.EditValue = ""
        Me.txtTrosakPIO.EnterMoveNextControl = True
        Me.txtTrosakPIO.Location = New System.Drawing.Point(369, 168)
        Me.txtTrosakPIO.Name = "txtTrosakPIO"
        Me.txtTrosakPIO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakPIO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakPIO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrosakPIO.Properties.MaxLength = 10
        Me.txtTrosakPIO.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakPIO.TabIndex = 14
        'txtObavezaPIO
        Me.txtObavezaPIO.EditValue = ""
        Me.txtObavezaPIO.EnterMoveNextControl = True
        Me.txtObavezaPIO.Location = New System.Drawing.Point(231, 168)
        Me.txtObavezaPIO.Name = "txtObavezaPIO"
        Me.txtObavezaPIO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaPIO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaPIO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaPIO.Properties.MaxLength = 10
        Me.txtObavezaPIO.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaPIO.TabIndex = 13
        'txtTrosakNETO0
        Me.txtTrosakNETO0.EditValue = ""
        Me.txtTrosakNETO0.EnterMoveNextControl = True
        Me.txtTrosakNETO0.Location = New System.Drawing.Point(369, 90)
        Me.txtTrosakNETO0.Name = "txtTrosakNETO0"
        Me.txtTrosakNETO0.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakNETO0.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakNETO0.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTrosakNETO0.Properties.MaxLength = 10
        Me.txtTrosakNETO0.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakNETO0.TabIndex = 7
        'txtObavezaNETO
        Me.txtObavezaNETO.EditValue = ""
        Me.txtObavezaNETO.EnterMoveNextControl = True
        Me.txtObavezaNETO.Location = New System.Drawing.Point(231, 69)
        Me.txtObavezaNETO.Name = "txtObavezaNETO"
        Me.txtObavezaNETO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaNETO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaNETO.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObavezaNETO.Properties.MaxLength = 10
        Me.txtObavezaNETO.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaNETO.TabIndex = 5
        'lblNakVODAST
        Me.lblNakVODAST.Location = New System.Drawing.Point(18, 275)
        Me.lblNakVODAST.Name = "lblNakVODAST"
        Me.lblNakVODAST.Size = New System.Drawing.Size(73, 13)
        Me.lblNakVODAST.TabIndex = 24
        Me.lblNakVODAST.Text = "Naknada voda:"
        'lblNakNEPST
        Me.lblNakNEPST.Location = New System.Drawing.Point(18, 249)
        Me.lblNakNEPST.Name = "lblNakNEPST"
        Me.lblNakNEPST.Size = New System.Drawing.Size(97, 13)
        Me.lblNakNEPST.TabIndex = 21
        Me.lblNakNEPST.Text = "Naknada nepogode:"
        'lblPOREZST
        Me.lblPOREZST.Location = New System.Drawing.Point(18, 223)
        Me.lblPOREZST.Name = "lblPOREZST"
        Me.lblPOREZST.Size = New System.Drawing.Size(31, 13)
        Me.lblPOREZST.TabIndex = 18
        Me.lblPOREZST.Text = "Porez:"
        'lblNEZST
        Me.lblNEZST.Location = New System.Drawing.Point(18, 327)
        Me.lblNEZST.Name = "lblNEZST"
        Me.lblNEZST.Size = New System.Drawing.Size(74, 13)
        Me.lblNEZST.TabIndex = 30
        Me.lblNEZST.Text = "Nezaposlenost:"
        'lblZdrST
        Me.lblZdrST.Location = New System.Drawing.Point(18, 197)
        Me.lblZdrST.Name = "lblZdrST"
        Me.lblZdrST.Size = New System.Drawing.Size(53, 13)
        Me.lblZdrST.TabIndex = 15
        Me.lblZdrST.Text = "Zdravstvo:"
        'lblPIOST
        Me.lblPIOST.Location = New System.Drawing.Point(18, 171)
        Me.lblPIOST.Name = "lblPIOST"
        Me.lblPIOST.Size = New System.Drawing.Size(22, 13)
        Me.lblPIOST.TabIndex = 12
        Me.lblPIOST.Text = "PIO:"
        'lblObaveza
        Me.lblObaveza.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblObaveza.Appearance.Options.UseFont = True
        Me.lblObaveza.Location = New System.Drawing.Point(251, 46)
        Me.lblObaveza.Name = "lblObaveza"
        Me.lblObaveza.Size = New System.Drawing.Size(49, 13)
        Me.lblObaveza.TabIndex = 3
        Me.lblObaveza.Text = "Obaveza"
        'lblNazivobaveze
        Me.lblNazivobaveze.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNazivobaveze.Appearance.Options.UseFont = True
        Me.lblNazivobaveze.Location = New System.Drawing.Point(15, 46)
        Me.lblNazivobaveze.Name = "lblNazivobaveze"
        Me.lblNazivobaveze.Size = New System.Drawing.Size(81, 13)
        Me.lblNazivobaveze.TabIndex = 2
        Me.lblNazivobaveze.Text = "Naziv obaveze"
        'lblDefkonta
        Me.lblDefkonta.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDefkonta.Appearance.Options.UseFont = True
        Me.lblDefkonta.Location = New System.Drawing.Point(9, 9)
        Me.lblDefkonta.Name = "lblDefkonta"
        Me.lblDefkonta.Size = New System.Drawing.Size(291, 13)
        Me.lblDefkonta.TabIndex = 0
        Me.lblDefkonta.Text = "Definiranje konta za formiranje Finansijskog naloga"
        'lblNetoST
        Me.lblNetoST.Location = New System.Drawing.Point(18, 72)
        Me.lblNetoST.Name = "lblNetoST"
        Me.lblNetoST.Size = New System.Drawing.Size(27, 13)
        Me.lblNetoST.TabIndex = 4
        Me.lblNetoST.Text = "Neto:"
        'btnKreiraj
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Location = New System.Drawing.Point(496, 399)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(92, 35)
        Me.btnKreiraj.TabIndex = 33
        Me.btnKreiraj.Text = "Kreiraj"
        'PrintGControl
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        'PrintableComponentLink1
        Me.PrintableComponentLink1.Component = Me.GCC
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        'btnPrintJS3320
        Me.btnPrintJS3320.Caption = "JS-3320"
        Me.btnPrintJS3320.Id = 12
        Me.btnPrintJS3320.Name = "btnPrintJS3320"
        'UgovoriODForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(865, 659)
        Me.Controls.Add(Me.GroupControlFinNalog)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.cboGodinaOd)
        Me.Controls.Add(Me.comboOpcije)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.btnKnjizi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("UgovoriODForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 670)
        Me.Name = "UgovoriODForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UgovoriODForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.cboVrstaPosla.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNazivPosla.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumIsplate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumIsplate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumZavrsetka.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumZavrsetka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNerezidenti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupNovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNepogodePosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVodaPosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePorezPosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOsnovicaPoreza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceZDRPosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceZDR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOsnovica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOlaksicaPosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOlaksica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBruto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNepogode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVoda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePIOPosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePIO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupVrsta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupVrsta.ResumeLayout(False)
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgEntiteti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBrutoII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGodinaOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlFinNalog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlFinNalog.ResumeLayout(False)
        CType(Me.pcKnjizenje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pcKnjizenje.ResumeLayout(False)
        Me.pcKnjizenje.PerformLayout()
        CType(Me.txtTROSAKDJE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTROSAKPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakNETO2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakNETO1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaDJE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakVODA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaVODA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakNEPOG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaNEPOG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaPOREZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakNEZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaNEZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakZDR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaZDR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakPIO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaPIO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosakNETO0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObavezaNETO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
