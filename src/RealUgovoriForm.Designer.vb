Partial Class RealUgovoriForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RealUgovoriForm))
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_UgovorID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_UgovorBroj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_UgovorDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ZakupacOpis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_PoslovniOpis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DatumZavrsetka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_StatusOpis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_OstaleUsluge = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_VrstaFakturisanja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_VrstaDjelatnosti = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DatumPrijema = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DatumPocetka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DatumPrekida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Garancija = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DatumGarancije = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTPOsnovno = New DevExpress.XtraTab.XtraTabPage()
        Me.lblOznaka = New DevExpress.XtraEditors.LabelControl()
        Me.txtOznaka = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojila = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumGarancije = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumGarancije = New DevExpress.XtraEditors.DateEdit()
        Me.lblNaslov = New DevExpress.XtraEditors.LabelControl()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lblDatumPrekida = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumZavrsetka = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumPocetka = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumPredaje = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumPrekida = New DevExpress.XtraEditors.DateEdit()
        Me.deDatumZavrsetka = New DevExpress.XtraEditors.DateEdit()
        Me.deDatumPocetka = New DevExpress.XtraEditors.DateEdit()
        Me.deDatumPredaje = New DevExpress.XtraEditors.DateEdit()
        Me.lblVrstaDjelatnosti = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrstaDjelatnosti = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVrstaFakturisanja = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrstaFakturisanja = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.cboStatus = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaslov = New DevExpress.XtraEditors.TextEdit()
        Me.xTPOstalo = New DevExpress.XtraTab.XtraTabPage()
        Me.lblDokaz2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDokaz2 = New DevExpress.XtraEditors.MemoEdit()
        Me.lblDokaz1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDokaz1 = New DevExpress.XtraEditors.MemoEdit()
        Me.lblPunomocenik2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPunomocenik2 = New DevExpress.XtraEditors.MemoEdit()
        Me.lblPunomocenik1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPunomocenik1 = New DevExpress.XtraEditors.MemoEdit()
        Me.xTPProstori = New DevExpress.XtraTab.XtraTabPage()
        Me.GPPoslovni = New DevExpress.XtraEditors.GroupControl()
        Me.lblPrihodPosto = New DevExpress.XtraEditors.LabelControl()
        Me.cePrihodPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.lblCijenaRez = New DevExpress.XtraEditors.LabelControl()
        Me.lblCijena = New DevExpress.XtraEditors.LabelControl()
        Me.ceCijenaRez = New DevExpress.XtraEditors.CalcEdit()
        Me.ceCijena = New DevExpress.XtraEditors.CalcEdit()
        Me.lblFakturnaPovrsina = New DevExpress.XtraEditors.LabelControl()
        Me.ceFakturnaPovrsina = New DevExpress.XtraEditors.CalcEdit()
        Me.lblVrstaIzvedbe = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrstaIzvedbe = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblPoslovni = New DevExpress.XtraEditors.LabelControl()
        Me.cboPoslovni = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnIzmjeniPos = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNoviPos = New DevExpress.XtraEditors.SimpleButton()
        Me.GCPoslovni = New DevExpress.XtraGrid.GridControl()
        Me.GWPoslovni = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Broj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Naziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Povrsina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_FakturnaPovrsina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_VrstaIzvedbe = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Cijena = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_CijenaRez = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_PrihodPosto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTPEurostat = New DevExpress.XtraTab.XtraTabPage()
        Me.GPEurostat = New DevExpress.XtraEditors.GroupControl()
        Me.deEurostatDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblEurostatIznos = New DevExpress.XtraEditors.LabelControl()
        Me.ceEurostatIznos = New DevExpress.XtraEditors.CalcEdit()
        Me.lblEurostatDatum = New DevExpress.XtraEditors.LabelControl()
        Me.cmdIzmjeniEurostat = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdNoviEurostat = New DevExpress.XtraEditors.SimpleButton()
        Me.GCEurostat = New DevExpress.XtraGrid.GridControl()
        Me.GVEurostat = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUGE_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGE_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGE_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTPDokumenti = New DevExpress.XtraTab.XtraTabPage()
        Me.cmdNoviDok = New DevExpress.XtraEditors.SimpleButton()
        Me.GCDokumenti = New DevExpress.XtraGrid.GridControl()
        Me.GVDokumenti = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEkstenzija = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVelicina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOpis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDirektorij = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTPAlerti = New DevExpress.XtraTab.XtraTabPage()
        Me.GPAlerti = New DevExpress.XtraEditors.GroupControl()
        Me.ceAlertAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.deAlertiDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblAlertTekst = New DevExpress.XtraEditors.LabelControl()
        Me.lblAlertiDatum = New DevExpress.XtraEditors.LabelControl()
        Me.txtAlertTekst = New DevExpress.XtraEditors.TextEdit()
        Me.cmdIzmjeniAlert = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdNoviAlert = New DevExpress.XtraEditors.SimpleButton()
        Me.GCAlerti = New DevExpress.XtraGrid.GridControl()
        Me.GVAlerti = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAL_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAL_TEKST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAL_AKTIVNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTPOstaleUsluge = New DevExpress.XtraTab.XtraTabPage()
        Me.GPOstale = New DevExpress.XtraEditors.GroupControl()
        Me.lblVrstaFakturisanja2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrstaFakturisanja2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblIznos = New DevExpress.XtraEditors.LabelControl()
        Me.ceIznos = New DevExpress.XtraEditors.CalcEdit()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzmjeniOstale = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNoviOstale = New DevExpress.XtraEditors.SimpleButton()
        Me.GCOstale = New DevExpress.XtraGrid.GridControl()
        Me.GWOstale = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cou_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cou_ART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cou_ART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cou_Iznos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_VrstaFakturisanja2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTPPrihodi = New DevExpress.XtraTab.XtraTabPage()
        Me.GCGodisnji = New DevExpress.XtraGrid.GridControl()
        Me.GVGodisnji = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colA_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colA_Broj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colA_Uredjaj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colA_Godina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colA_Posto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colA_PostoIznos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCPrihodi = New DevExpress.XtraGrid.GridControl()
        Me.GVPrihodi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_Broj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_Godina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_Mjesec = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_Prihod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_Posto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCObjekti = New DevExpress.XtraGrid.GridControl()
        Me.GWObjekti = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_ObjekatID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ObjekatNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTPOsnovno.SuspendLayout()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumGarancije.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumGarancije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumPrekida.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumPrekida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumZavrsetka.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumZavrsetka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumPocetka.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumPocetka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumPredaje.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumPredaje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrstaDjelatnosti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrstaFakturisanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaslov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTPOstalo.SuspendLayout()
        CType(Me.txtDokaz2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDokaz1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPunomocenik2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPunomocenik1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTPProstori.SuspendLayout()
        CType(Me.GPPoslovni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GPPoslovni.SuspendLayout()
        CType(Me.cePrihodPosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijenaRez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceFakturnaPovrsina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrstaIzvedbe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPoslovni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPoslovni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GWPoslovni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTPEurostat.SuspendLayout()
        CType(Me.GPEurostat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GPEurostat.SuspendLayout()
        CType(Me.deEurostatDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deEurostatDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceEurostatIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCEurostat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVEurostat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTPDokumenti.SuspendLayout()
        CType(Me.GCDokumenti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVDokumenti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTPAlerti.SuspendLayout()
        CType(Me.GPAlerti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GPAlerti.SuspendLayout()
        CType(Me.ceAlertAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deAlertiDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deAlertiDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlertTekst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCAlerti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVAlerti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTPOstaleUsluge.SuspendLayout()
        CType(Me.GPOstale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GPOstale.SuspendLayout()
        CType(Me.cboVrstaFakturisanja2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCOstale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GWOstale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTPPrihodi.SuspendLayout()
        CType(Me.GCGodisnji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVGodisnji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPrihodi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPrihodi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCObjekti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GWObjekti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(757, 84)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboOpcije.Properties.DropDownRows = 4
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 56
        Me.cboOpcije.TabStop = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(684, 530)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 55
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(684, 490)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 54
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(684, 452)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 53
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(684, 414)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 52
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(684, 376)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 51
        Me.btnNovi.Text = "Novi"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(191, 84)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(471, 477)
        Me.GControl.TabIndex = 50
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_UgovorID, Me.col_UgovorBroj, Me.col_UgovorDatum, Me.col_ZakupacOpis, Me.col_PoslovniOpis, Me.col_DatumZavrsetka, Me.col_StatusOpis, Me.col_OstaleUsluge, Me.col_VrstaFakturisanja, Me.col_VrstaDjelatnosti, Me.col_DatumPrijema, Me.col_DatumPocetka, Me.col_DatumPrekida, Me.col_Garancija, Me.col_DatumGarancije})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'col_UgovorID
        '
        Me.col_UgovorID.Caption = "ID"
        Me.col_UgovorID.FieldName = "UG_ID"
        Me.col_UgovorID.Name = "col_UgovorID"
        Me.col_UgovorID.OptionsColumn.AllowEdit = False
        Me.col_UgovorID.OptionsColumn.AllowFocus = False
        Me.col_UgovorID.Width = 81
        '
        'col_UgovorBroj
        '
        Me.col_UgovorBroj.FieldName = "UG_BROJUGOVORA"
        Me.col_UgovorBroj.Name = "col_UgovorBroj"
        Me.col_UgovorBroj.OptionsColumn.AllowEdit = False
        Me.col_UgovorBroj.OptionsColumn.AllowFocus = False
        Me.col_UgovorBroj.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_UgovorBroj.Visible = True
        Me.col_UgovorBroj.VisibleIndex = 0
        Me.col_UgovorBroj.Width = 73
        '
        'col_UgovorDatum
        '
        Me.col_UgovorDatum.FieldName = "UG_DATUMUGOVORA"
        Me.col_UgovorDatum.Name = "col_UgovorDatum"
        Me.col_UgovorDatum.OptionsColumn.AllowEdit = False
        Me.col_UgovorDatum.OptionsColumn.AllowFocus = False
        Me.col_UgovorDatum.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_UgovorDatum.Visible = True
        Me.col_UgovorDatum.VisibleIndex = 1
        Me.col_UgovorDatum.Width = 68
        '
        'col_ZakupacOpis
        '
        Me.col_ZakupacOpis.FieldName = "P_NAZIV"
        Me.col_ZakupacOpis.Name = "col_ZakupacOpis"
        Me.col_ZakupacOpis.OptionsColumn.AllowEdit = False
        Me.col_ZakupacOpis.OptionsColumn.AllowFocus = False
        Me.col_ZakupacOpis.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ZakupacOpis.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.col_ZakupacOpis.Visible = True
        Me.col_ZakupacOpis.VisibleIndex = 2
        Me.col_ZakupacOpis.Width = 61
        '
        'col_PoslovniOpis
        '
        Me.col_PoslovniOpis.FieldName = "PoslovniOpis"
        Me.col_PoslovniOpis.Name = "col_PoslovniOpis"
        Me.col_PoslovniOpis.OptionsColumn.AllowEdit = False
        Me.col_PoslovniOpis.OptionsColumn.AllowFocus = False
        Me.col_PoslovniOpis.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_PoslovniOpis.Visible = True
        Me.col_PoslovniOpis.VisibleIndex = 3
        Me.col_PoslovniOpis.Width = 68
        '
        'col_DatumZavrsetka
        '
        Me.col_DatumZavrsetka.FieldName = "UG_ZAVRSETKA"
        Me.col_DatumZavrsetka.Name = "col_DatumZavrsetka"
        Me.col_DatumZavrsetka.OptionsColumn.AllowEdit = False
        Me.col_DatumZavrsetka.OptionsColumn.AllowFocus = False
        Me.col_DatumZavrsetka.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_DatumZavrsetka.Visible = True
        Me.col_DatumZavrsetka.VisibleIndex = 4
        Me.col_DatumZavrsetka.Width = 68
        '
        'col_StatusOpis
        '
        Me.col_StatusOpis.FieldName = "StatusOpis"
        Me.col_StatusOpis.Name = "col_StatusOpis"
        Me.col_StatusOpis.OptionsColumn.AllowEdit = False
        Me.col_StatusOpis.OptionsColumn.AllowFocus = False
        Me.col_StatusOpis.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_StatusOpis.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.col_StatusOpis.Visible = True
        Me.col_StatusOpis.VisibleIndex = 5
        Me.col_StatusOpis.Width = 74
        '
        'col_OstaleUsluge
        '
        Me.col_OstaleUsluge.Caption = "ostalne usluge"
        Me.col_OstaleUsluge.FieldName = "OstaleUsluge"
        Me.col_OstaleUsluge.Name = "col_OstaleUsluge"
        Me.col_OstaleUsluge.OptionsColumn.AllowEdit = False
        Me.col_OstaleUsluge.OptionsColumn.AllowFocus = False
        Me.col_OstaleUsluge.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_OstaleUsluge.Visible = True
        Me.col_OstaleUsluge.VisibleIndex = 6
        Me.col_OstaleUsluge.Width = 57
        '
        'col_VrstaFakturisanja
        '
        Me.col_VrstaFakturisanja.Caption = "vrstaFakturisanja"
        Me.col_VrstaFakturisanja.FieldName = "VrstaFakturisanja"
        Me.col_VrstaFakturisanja.Name = "col_VrstaFakturisanja"
        Me.col_VrstaFakturisanja.OptionsColumn.AllowEdit = False
        Me.col_VrstaFakturisanja.OptionsColumn.AllowFocus = False
        Me.col_VrstaFakturisanja.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'col_VrstaDjelatnosti
        '
        Me.col_VrstaDjelatnosti.Caption = "vrsta djelatnosti"
        Me.col_VrstaDjelatnosti.FieldName = "VD_NAZIV"
        Me.col_VrstaDjelatnosti.Name = "col_VrstaDjelatnosti"
        Me.col_VrstaDjelatnosti.OptionsColumn.AllowEdit = False
        Me.col_VrstaDjelatnosti.OptionsColumn.AllowFocus = False
        Me.col_VrstaDjelatnosti.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'col_DatumPrijema
        '
        Me.col_DatumPrijema.Caption = "datumPrijema"
        Me.col_DatumPrijema.FieldName = "UG_DATUMPREDAJE"
        Me.col_DatumPrijema.Name = "col_DatumPrijema"
        Me.col_DatumPrijema.OptionsColumn.AllowEdit = False
        Me.col_DatumPrijema.OptionsColumn.AllowFocus = False
        Me.col_DatumPrijema.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_DatumPocetka
        '
        Me.col_DatumPocetka.Caption = "datum pocetka"
        Me.col_DatumPocetka.FieldName = "UG_DATUMPOCETKA"
        Me.col_DatumPocetka.Name = "col_DatumPocetka"
        Me.col_DatumPocetka.OptionsColumn.AllowEdit = False
        Me.col_DatumPocetka.OptionsColumn.AllowFocus = False
        Me.col_DatumPocetka.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_DatumPrekida
        '
        Me.col_DatumPrekida.Caption = "datumprekida"
        Me.col_DatumPrekida.FieldName = "UG_PREKIDA"
        Me.col_DatumPrekida.Name = "col_DatumPrekida"
        Me.col_DatumPrekida.OptionsColumn.AllowEdit = False
        Me.col_DatumPrekida.OptionsColumn.AllowFocus = False
        Me.col_DatumPrekida.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_Garancija
        '
        Me.col_Garancija.Caption = "garancija"
        Me.col_Garancija.FieldName = "UG_NASLOV"
        Me.col_Garancija.Name = "col_Garancija"
        Me.col_Garancija.OptionsColumn.AllowEdit = False
        Me.col_Garancija.OptionsColumn.AllowFocus = False
        Me.col_Garancija.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_DatumGarancije
        '
        Me.col_DatumGarancije.Caption = "datum garancije"
        Me.col_DatumGarancije.FieldName = "UG_DATUMGARANCIJE"
        Me.col_DatumGarancije.Name = "col_DatumGarancije"
        Me.col_DatumGarancije.OptionsColumn.AllowEdit = False
        Me.col_DatumGarancije.OptionsColumn.AllowFocus = False
        Me.col_DatumGarancije.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(716, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 49
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTIP.Location = New System.Drawing.Point(-2, -2)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(796, 80)
        Me.lblTIP.TabIndex = 48
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Novi. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kontni plan kliknite na Print."
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(144, 73)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTPOsnovno
        Me.xTC.Size = New System.Drawing.Size(650, 451)
        Me.xTC.TabIndex = 57
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTPOsnovno, Me.xTPOstalo, Me.xTPProstori, Me.xTPEurostat, Me.xTPDokumenti, Me.xTPAlerti, Me.xTPOstaleUsluge, Me.xTPPrihodi})
        Me.xTC.Visible = False
        '
        'xTPOsnovno
        '
        Me.xTPOsnovno.Controls.Add(Me.lblOznaka)
        Me.xTPOsnovno.Controls.Add(Me.txtOznaka)
        Me.xTPOsnovno.Controls.Add(Me.lblBrojila)
        Me.xTPOsnovno.Controls.Add(Me.lblDatumGarancije)
        Me.xTPOsnovno.Controls.Add(Me.deDatumGarancije)
        Me.xTPOsnovno.Controls.Add(Me.lblNaslov)
        Me.xTPOsnovno.Controls.Add(Me.btnBrowse)
        Me.xTPOsnovno.Controls.Add(Me.txtNapomena)
        Me.xTPOsnovno.Controls.Add(Me.lblDatumPrekida)
        Me.xTPOsnovno.Controls.Add(Me.lblDatumZavrsetka)
        Me.xTPOsnovno.Controls.Add(Me.lblDatumPocetka)
        Me.xTPOsnovno.Controls.Add(Me.lblDatumPredaje)
        Me.xTPOsnovno.Controls.Add(Me.deDatumPrekida)
        Me.xTPOsnovno.Controls.Add(Me.deDatumZavrsetka)
        Me.xTPOsnovno.Controls.Add(Me.deDatumPocetka)
        Me.xTPOsnovno.Controls.Add(Me.deDatumPredaje)
        Me.xTPOsnovno.Controls.Add(Me.lblVrstaDjelatnosti)
        Me.xTPOsnovno.Controls.Add(Me.cboVrstaDjelatnosti)
        Me.xTPOsnovno.Controls.Add(Me.lblVrstaFakturisanja)
        Me.xTPOsnovno.Controls.Add(Me.cboVrstaFakturisanja)
        Me.xTPOsnovno.Controls.Add(Me.lblStatus)
        Me.xTPOsnovno.Controls.Add(Me.cboStatus)
        Me.xTPOsnovno.Controls.Add(Me.txtPartner)
        Me.xTPOsnovno.Controls.Add(Me.lblPartner)
        Me.xTPOsnovno.Controls.Add(Me.lbnPartner)
        Me.xTPOsnovno.Controls.Add(Me.lblDatum)
        Me.xTPOsnovno.Controls.Add(Me.deDatum)
        Me.xTPOsnovno.Controls.Add(Me.txtBroj)
        Me.xTPOsnovno.Controls.Add(Me.lblBroj)
        Me.xTPOsnovno.Controls.Add(Me.txtNaslov)
        Me.xTPOsnovno.Name = "xTPOsnovno"
        Me.xTPOsnovno.Size = New System.Drawing.Size(648, 426)
        Me.xTPOsnovno.Text = "osnovno"
        '
        'lblOznaka
        '
        Me.lblOznaka.Location = New System.Drawing.Point(447, 289)
        Me.lblOznaka.Name = "lblOznaka"
        Me.lblOznaka.Size = New System.Drawing.Size(46, 13)
        Me.lblOznaka.TabIndex = 62
        Me.lblOznaka.Text = "lblOznaka"
        '
        'txtOznaka
        '
        Me.txtOznaka.Location = New System.Drawing.Point(447, 305)
        Me.txtOznaka.Name = "txtOznaka"
        Me.txtOznaka.Properties.MaxLength = 30
        Me.txtOznaka.Size = New System.Drawing.Size(164, 20)
        Me.txtOznaka.TabIndex = 61
        '
        'lblBrojila
        '
        Me.lblBrojila.Appearance.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBrojila.Appearance.Options.UseFont = True
        Me.lblBrojila.Appearance.Options.UseTextOptions = True
        Me.lblBrojila.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblBrojila.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBrojila.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBrojila.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBrojila.Location = New System.Drawing.Point(411, 117)
        Me.lblBrojila.Name = "lblBrojila"
        Me.lblBrojila.Size = New System.Drawing.Size(219, 156)
        Me.lblBrojila.TabIndex = 60
        Me.lblBrojila.Text = "lblBrojila"
        '
        'lblDatumGarancije
        '
        Me.lblDatumGarancije.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumGarancije.Appearance.Options.UseFont = True
        Me.lblDatumGarancije.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDatumGarancije.Location = New System.Drawing.Point(93, 308)
        Me.lblDatumGarancije.Name = "lblDatumGarancije"
        Me.lblDatumGarancije.Size = New System.Drawing.Size(86, 13)
        Me.lblDatumGarancije.TabIndex = 59
        Me.lblDatumGarancije.Text = "lblDatumGarancije"
        '
        'deDatumGarancije
        '
        Me.deDatumGarancije.EditValue = Nothing
        Me.deDatumGarancije.EnterMoveNextControl = True
        Me.deDatumGarancije.Location = New System.Drawing.Point(228, 305)
        Me.deDatumGarancije.Name = "deDatumGarancije"
        Me.deDatumGarancije.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumGarancije.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumGarancije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deDatumGarancije.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumGarancije.Properties.Mask.EditMask = ""
        Me.deDatumGarancije.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumGarancije.Properties.MaxLength = 100
        Me.deDatumGarancije.Size = New System.Drawing.Size(164, 20)
        Me.deDatumGarancije.TabIndex = 40
        '
        'lblNaslov
        '
        Me.lblNaslov.Location = New System.Drawing.Point(93, 282)
        Me.lblNaslov.Name = "lblNaslov"
        Me.lblNaslov.Size = New System.Drawing.Size(42, 13)
        Me.lblNaslov.TabIndex = 57
        Me.lblNaslov.Text = "lblNaslov"
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(587, 22)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(43, 20)
        Me.btnBrowse.TabIndex = 56
        Me.btnBrowse.TabStop = False
        Me.btnBrowse.Text = "..."
        Me.btnBrowse.Visible = False
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.Location = New System.Drawing.Point(3, 334)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Size = New System.Drawing.Size(637, 86)
        Me.txtNapomena.TabIndex = 50
        Me.txtNapomena.TabStop = False
        '
        'lblDatumPrekida
        '
        Me.lblDatumPrekida.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumPrekida.Appearance.Options.UseFont = True
        Me.lblDatumPrekida.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDatumPrekida.Location = New System.Drawing.Point(93, 256)
        Me.lblDatumPrekida.Name = "lblDatumPrekida"
        Me.lblDatumPrekida.Size = New System.Drawing.Size(76, 13)
        Me.lblDatumPrekida.TabIndex = 42
        Me.lblDatumPrekida.Text = "lblDatumPrekida"
        '
        'lblDatumZavrsetka
        '
        Me.lblDatumZavrsetka.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumZavrsetka.Appearance.Options.UseFont = True
        Me.lblDatumZavrsetka.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDatumZavrsetka.Location = New System.Drawing.Point(93, 230)
        Me.lblDatumZavrsetka.Name = "lblDatumZavrsetka"
        Me.lblDatumZavrsetka.Size = New System.Drawing.Size(89, 13)
        Me.lblDatumZavrsetka.TabIndex = 41
        Me.lblDatumZavrsetka.Text = "lblDatumZavrsetka"
        '
        'lblDatumPocetka
        '
        Me.lblDatumPocetka.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumPocetka.Appearance.Options.UseFont = True
        Me.lblDatumPocetka.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDatumPocetka.Location = New System.Drawing.Point(93, 204)
        Me.lblDatumPocetka.Name = "lblDatumPocetka"
        Me.lblDatumPocetka.Size = New System.Drawing.Size(79, 13)
        Me.lblDatumPocetka.TabIndex = 40
        Me.lblDatumPocetka.Text = "lblDatumPocetka"
        '
        'lblDatumPredaje
        '
        Me.lblDatumPredaje.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumPredaje.Appearance.Options.UseFont = True
        Me.lblDatumPredaje.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDatumPredaje.Location = New System.Drawing.Point(93, 178)
        Me.lblDatumPredaje.Name = "lblDatumPredaje"
        Me.lblDatumPredaje.Size = New System.Drawing.Size(78, 13)
        Me.lblDatumPredaje.TabIndex = 39
        Me.lblDatumPredaje.Text = "lblDatumPredaje"
        '
        'deDatumPrekida
        '
        Me.deDatumPrekida.EditValue = Nothing
        Me.deDatumPrekida.EnterMoveNextControl = True
        Me.deDatumPrekida.Location = New System.Drawing.Point(228, 253)
        Me.deDatumPrekida.Name = "deDatumPrekida"
        Me.deDatumPrekida.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumPrekida.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumPrekida.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deDatumPrekida.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumPrekida.Properties.Mask.EditMask = ""
        Me.deDatumPrekida.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumPrekida.Properties.MaxLength = 100
        Me.deDatumPrekida.Size = New System.Drawing.Size(164, 20)
        Me.deDatumPrekida.TabIndex = 38
        '
        'deDatumZavrsetka
        '
        Me.deDatumZavrsetka.EditValue = Nothing
        Me.deDatumZavrsetka.EnterMoveNextControl = True
        Me.deDatumZavrsetka.Location = New System.Drawing.Point(228, 227)
        Me.deDatumZavrsetka.Name = "deDatumZavrsetka"
        Me.deDatumZavrsetka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumZavrsetka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumZavrsetka.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deDatumZavrsetka.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumZavrsetka.Properties.Mask.EditMask = ""
        Me.deDatumZavrsetka.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumZavrsetka.Properties.MaxLength = 100
        Me.deDatumZavrsetka.Size = New System.Drawing.Size(164, 20)
        Me.deDatumZavrsetka.TabIndex = 37
        '
        'deDatumPocetka
        '
        Me.deDatumPocetka.EditValue = Nothing
        Me.deDatumPocetka.EnterMoveNextControl = True
        Me.deDatumPocetka.Location = New System.Drawing.Point(228, 201)
        Me.deDatumPocetka.Name = "deDatumPocetka"
        Me.deDatumPocetka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumPocetka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumPocetka.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deDatumPocetka.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumPocetka.Properties.Mask.EditMask = ""
        Me.deDatumPocetka.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumPocetka.Properties.MaxLength = 100
        Me.deDatumPocetka.Size = New System.Drawing.Size(164, 20)
        Me.deDatumPocetka.TabIndex = 36
        '
        'deDatumPredaje
        '
        Me.deDatumPredaje.EditValue = Nothing
        Me.deDatumPredaje.EnterMoveNextControl = True
        Me.deDatumPredaje.Location = New System.Drawing.Point(228, 175)
        Me.deDatumPredaje.Name = "deDatumPredaje"
        Me.deDatumPredaje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumPredaje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumPredaje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deDatumPredaje.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumPredaje.Properties.Mask.EditMask = ""
        Me.deDatumPredaje.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumPredaje.Properties.MaxLength = 100
        Me.deDatumPredaje.Size = New System.Drawing.Size(164, 20)
        Me.deDatumPredaje.TabIndex = 35
        '
        'lblVrstaDjelatnosti
        '
        Me.lblVrstaDjelatnosti.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVrstaDjelatnosti.Appearance.Options.UseFont = True
        Me.lblVrstaDjelatnosti.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVrstaDjelatnosti.Location = New System.Drawing.Point(93, 152)
        Me.lblVrstaDjelatnosti.Name = "lblVrstaDjelatnosti"
        Me.lblVrstaDjelatnosti.Size = New System.Drawing.Size(86, 13)
        Me.lblVrstaDjelatnosti.TabIndex = 34
        Me.lblVrstaDjelatnosti.Text = "lblVrstaDjelatnosti"
        '
        'cboVrstaDjelatnosti
        '
        Me.cboVrstaDjelatnosti.EnterMoveNextControl = True
        Me.cboVrstaDjelatnosti.Location = New System.Drawing.Point(228, 149)
        Me.cboVrstaDjelatnosti.Name = "cboVrstaDjelatnosti"
        Me.cboVrstaDjelatnosti.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrstaDjelatnosti.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrstaDjelatnosti.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboVrstaDjelatnosti.Properties.ImmediatePopup = True
        Me.cboVrstaDjelatnosti.Properties.NullText = ""
        Me.cboVrstaDjelatnosti.Properties.ShowFooter = False
        Me.cboVrstaDjelatnosti.Properties.ShowHeader = False
        Me.cboVrstaDjelatnosti.Size = New System.Drawing.Size(164, 20)
        Me.cboVrstaDjelatnosti.TabIndex = 33
        '
        'lblVrstaFakturisanja
        '
        Me.lblVrstaFakturisanja.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVrstaFakturisanja.Appearance.Options.UseFont = True
        Me.lblVrstaFakturisanja.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVrstaFakturisanja.Location = New System.Drawing.Point(93, 126)
        Me.lblVrstaFakturisanja.Name = "lblVrstaFakturisanja"
        Me.lblVrstaFakturisanja.Size = New System.Drawing.Size(94, 13)
        Me.lblVrstaFakturisanja.TabIndex = 32
        Me.lblVrstaFakturisanja.Text = "lblVrstaFakturisanja"
        '
        'cboVrstaFakturisanja
        '
        Me.cboVrstaFakturisanja.EnterMoveNextControl = True
        Me.cboVrstaFakturisanja.Location = New System.Drawing.Point(228, 123)
        Me.cboVrstaFakturisanja.Name = "cboVrstaFakturisanja"
        Me.cboVrstaFakturisanja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrstaFakturisanja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrstaFakturisanja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboVrstaFakturisanja.Properties.ImmediatePopup = True
        Me.cboVrstaFakturisanja.Properties.NullText = ""
        Me.cboVrstaFakturisanja.Properties.ShowFooter = False
        Me.cboVrstaFakturisanja.Properties.ShowHeader = False
        Me.cboVrstaFakturisanja.Size = New System.Drawing.Size(164, 20)
        Me.cboVrstaFakturisanja.TabIndex = 31
        '
        'lblStatus
        '
        Me.lblStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStatus.Appearance.Options.UseFont = True
        Me.lblStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatus.Location = New System.Drawing.Point(93, 100)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(41, 13)
        Me.lblStatus.TabIndex = 30
        Me.lblStatus.Text = "lblStatus"
        '
        'cboStatus
        '
        Me.cboStatus.EnterMoveNextControl = True
        Me.cboStatus.Location = New System.Drawing.Point(228, 97)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboStatus.Properties.ImmediatePopup = True
        Me.cboStatus.Properties.NullText = ""
        Me.cboStatus.Properties.ShowFooter = False
        Me.cboStatus.Properties.ShowHeader = False
        Me.cboStatus.Size = New System.Drawing.Size(164, 20)
        Me.cboStatus.TabIndex = 29
        '
        'txtPartner
        '
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(228, 71)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 13
        Me.txtPartner.Size = New System.Drawing.Size(164, 20)
        Me.txtPartner.TabIndex = 28
        '
        'lblPartner
        '
        Me.lblPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPartner.Appearance.Options.UseFont = True
        Me.lblPartner.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPartner.Location = New System.Drawing.Point(93, 74)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 26
        Me.lblPartner.Text = "lblPartner"
        '
        'lbnPartner
        '
        Me.lbnPartner.Location = New System.Drawing.Point(398, 74)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
        Me.lbnPartner.TabIndex = 27
        Me.lbnPartner.Text = "lbnPartner"
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(93, 48)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 7
        Me.lblDatum.Text = "lblDatum"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(228, 45)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MaxLength = 100
        Me.deDatum.Size = New System.Drawing.Size(164, 20)
        Me.deDatum.TabIndex = 6
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(228, 19)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 100
        Me.txtBroj.Size = New System.Drawing.Size(164, 20)
        Me.txtBroj.TabIndex = 5
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(93, 22)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 4
        Me.lblBroj.Text = "lblBroj"
        '
        'txtNaslov
        '
        Me.txtNaslov.Location = New System.Drawing.Point(228, 279)
        Me.txtNaslov.Name = "txtNaslov"
        Me.txtNaslov.Properties.MaxLength = 50
        Me.txtNaslov.Size = New System.Drawing.Size(164, 20)
        Me.txtNaslov.TabIndex = 39
        '
        'xTPOstalo
        '
        Me.xTPOstalo.Controls.Add(Me.lblDokaz2)
        Me.xTPOstalo.Controls.Add(Me.txtDokaz2)
        Me.xTPOstalo.Controls.Add(Me.lblDokaz1)
        Me.xTPOstalo.Controls.Add(Me.txtDokaz1)
        Me.xTPOstalo.Controls.Add(Me.lblPunomocenik2)
        Me.xTPOstalo.Controls.Add(Me.txtPunomocenik2)
        Me.xTPOstalo.Controls.Add(Me.lblPunomocenik1)
        Me.xTPOstalo.Controls.Add(Me.txtPunomocenik1)
        Me.xTPOstalo.Name = "xTPOstalo"
        Me.xTPOstalo.Size = New System.Drawing.Size(648, 426)
        Me.xTPOstalo.Text = "ostalo"
        '
        'lblDokaz2
        '
        Me.lblDokaz2.Location = New System.Drawing.Point(3, 261)
        Me.lblDokaz2.Name = "lblDokaz2"
        Me.lblDokaz2.Size = New System.Drawing.Size(45, 13)
        Me.lblDokaz2.TabIndex = 58
        Me.lblDokaz2.Text = "lblDokaz2"
        '
        'txtDokaz2
        '
        Me.txtDokaz2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDokaz2.Location = New System.Drawing.Point(3, 280)
        Me.txtDokaz2.Name = "txtDokaz2"
        Me.txtDokaz2.Properties.MaxLength = 4000
        Me.txtDokaz2.Size = New System.Drawing.Size(638, 140)
        Me.txtDokaz2.TabIndex = 57
        Me.txtDokaz2.TabStop = False
        '
        'lblDokaz1
        '
        Me.lblDokaz1.Location = New System.Drawing.Point(3, 179)
        Me.lblDokaz1.Name = "lblDokaz1"
        Me.lblDokaz1.Size = New System.Drawing.Size(45, 13)
        Me.lblDokaz1.TabIndex = 56
        Me.lblDokaz1.Text = "lblDokaz1"
        '
        'txtDokaz1
        '
        Me.txtDokaz1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDokaz1.Location = New System.Drawing.Point(3, 201)
        Me.txtDokaz1.Name = "txtDokaz1"
        Me.txtDokaz1.Properties.MaxLength = 4000
        Me.txtDokaz1.Size = New System.Drawing.Size(638, 54)
        Me.txtDokaz1.TabIndex = 55
        Me.txtDokaz1.TabStop = False
        '
        'lblPunomocenik2
        '
        Me.lblPunomocenik2.Location = New System.Drawing.Point(3, 93)
        Me.lblPunomocenik2.Name = "lblPunomocenik2"
        Me.lblPunomocenik2.Size = New System.Drawing.Size(78, 13)
        Me.lblPunomocenik2.TabIndex = 54
        Me.lblPunomocenik2.Text = "lblPunomocenik2"
        '
        'txtPunomocenik2
        '
        Me.txtPunomocenik2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPunomocenik2.Location = New System.Drawing.Point(3, 112)
        Me.txtPunomocenik2.Name = "txtPunomocenik2"
        Me.txtPunomocenik2.Properties.MaxLength = 4000
        Me.txtPunomocenik2.Size = New System.Drawing.Size(638, 54)
        Me.txtPunomocenik2.TabIndex = 53
        Me.txtPunomocenik2.TabStop = False
        '
        'lblPunomocenik1
        '
        Me.lblPunomocenik1.Location = New System.Drawing.Point(3, 11)
        Me.lblPunomocenik1.Name = "lblPunomocenik1"
        Me.lblPunomocenik1.Size = New System.Drawing.Size(78, 13)
        Me.lblPunomocenik1.TabIndex = 52
        Me.lblPunomocenik1.Text = "lblPunomocenik1"
        '
        'txtPunomocenik1
        '
        Me.txtPunomocenik1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPunomocenik1.Location = New System.Drawing.Point(3, 33)
        Me.txtPunomocenik1.Name = "txtPunomocenik1"
        Me.txtPunomocenik1.Properties.MaxLength = 4000
        Me.txtPunomocenik1.Size = New System.Drawing.Size(638, 54)
        Me.txtPunomocenik1.TabIndex = 51
        Me.txtPunomocenik1.TabStop = False
        '
        'xTPProstori
        '
        Me.xTPProstori.Controls.Add(Me.GPPoslovni)
        Me.xTPProstori.Controls.Add(Me.btnIzmjeniPos)
        Me.xTPProstori.Controls.Add(Me.btnNoviPos)
        Me.xTPProstori.Controls.Add(Me.GCPoslovni)
        Me.xTPProstori.Name = "xTPProstori"
        Me.xTPProstori.Size = New System.Drawing.Size(648, 426)
        Me.xTPProstori.Text = "prostori"
        '
        'GPPoslovni
        '
        Me.GPPoslovni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GPPoslovni.Controls.Add(Me.lblPrihodPosto)
        Me.GPPoslovni.Controls.Add(Me.cePrihodPosto)
        Me.GPPoslovni.Controls.Add(Me.lblCijenaRez)
        Me.GPPoslovni.Controls.Add(Me.lblCijena)
        Me.GPPoslovni.Controls.Add(Me.ceCijenaRez)
        Me.GPPoslovni.Controls.Add(Me.ceCijena)
        Me.GPPoslovni.Controls.Add(Me.lblFakturnaPovrsina)
        Me.GPPoslovni.Controls.Add(Me.ceFakturnaPovrsina)
        Me.GPPoslovni.Controls.Add(Me.lblVrstaIzvedbe)
        Me.GPPoslovni.Controls.Add(Me.cboVrstaIzvedbe)
        Me.GPPoslovni.Controls.Add(Me.lblPoslovni)
        Me.GPPoslovni.Controls.Add(Me.cboPoslovni)
        Me.GPPoslovni.Location = New System.Drawing.Point(3, 193)
        Me.GPPoslovni.Name = "GPPoslovni"
        Me.GPPoslovni.Size = New System.Drawing.Size(636, 191)
        Me.GPPoslovni.TabIndex = 54
        Me.GPPoslovni.Visible = False
        '
        'lblPrihodPosto
        '
        Me.lblPrihodPosto.Location = New System.Drawing.Point(125, 167)
        Me.lblPrihodPosto.Name = "lblPrihodPosto"
        Me.lblPrihodPosto.Size = New System.Drawing.Size(67, 13)
        Me.lblPrihodPosto.TabIndex = 41
        Me.lblPrihodPosto.Text = "lblPrihodPosto"
        '
        'cePrihodPosto
        '
        Me.cePrihodPosto.EnterMoveNextControl = True
        Me.cePrihodPosto.Location = New System.Drawing.Point(242, 164)
        Me.cePrihodPosto.Name = "cePrihodPosto"
        Me.cePrihodPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePrihodPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePrihodPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cePrihodPosto.Properties.DisplayFormat.FormatString = "n3"
        Me.cePrihodPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePrihodPosto.Properties.EditFormat.FormatString = "n2"
        Me.cePrihodPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePrihodPosto.Properties.Mask.EditMask = "n3"
        Me.cePrihodPosto.Properties.Precision = 3
        Me.cePrihodPosto.Size = New System.Drawing.Size(197, 20)
        Me.cePrihodPosto.TabIndex = 38
        '
        'lblCijenaRez
        '
        Me.lblCijenaRez.Location = New System.Drawing.Point(125, 141)
        Me.lblCijenaRez.Name = "lblCijenaRez"
        Me.lblCijenaRez.Size = New System.Drawing.Size(58, 13)
        Me.lblCijenaRez.TabIndex = 39
        Me.lblCijenaRez.Text = "lblCijenaRez"
        '
        'lblCijena
        '
        Me.lblCijena.Location = New System.Drawing.Point(125, 115)
        Me.lblCijena.Name = "lblCijena"
        Me.lblCijena.Size = New System.Drawing.Size(40, 13)
        Me.lblCijena.TabIndex = 38
        Me.lblCijena.Text = "lblCijena"
        '
        'ceCijenaRez
        '
        Me.ceCijenaRez.EnterMoveNextControl = True
        Me.ceCijenaRez.Location = New System.Drawing.Point(242, 138)
        Me.ceCijenaRez.Name = "ceCijenaRez"
        Me.ceCijenaRez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijenaRez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijenaRez.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceCijenaRez.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaRez.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaRez.Size = New System.Drawing.Size(197, 20)
        Me.ceCijenaRez.TabIndex = 37
        '
        'ceCijena
        '
        Me.ceCijena.EnterMoveNextControl = True
        Me.ceCijena.Location = New System.Drawing.Point(242, 112)
        Me.ceCijena.Name = "ceCijena"
        Me.ceCijena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijena.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceCijena.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijena.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena.Size = New System.Drawing.Size(197, 20)
        Me.ceCijena.TabIndex = 36
        '
        'lblFakturnaPovrsina
        '
        Me.lblFakturnaPovrsina.Location = New System.Drawing.Point(125, 89)
        Me.lblFakturnaPovrsina.Name = "lblFakturnaPovrsina"
        Me.lblFakturnaPovrsina.Size = New System.Drawing.Size(94, 13)
        Me.lblFakturnaPovrsina.TabIndex = 35
        Me.lblFakturnaPovrsina.Text = "lblFakturnaPovrsina"
        '
        'ceFakturnaPovrsina
        '
        Me.ceFakturnaPovrsina.EnterMoveNextControl = True
        Me.ceFakturnaPovrsina.Location = New System.Drawing.Point(242, 86)
        Me.ceFakturnaPovrsina.Name = "ceFakturnaPovrsina"
        Me.ceFakturnaPovrsina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceFakturnaPovrsina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceFakturnaPovrsina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceFakturnaPovrsina.Properties.DisplayFormat.FormatString = "n2"
        Me.ceFakturnaPovrsina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceFakturnaPovrsina.Properties.EditFormat.FormatString = "n2"
        Me.ceFakturnaPovrsina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceFakturnaPovrsina.Properties.Mask.EditMask = "n2"
        Me.ceFakturnaPovrsina.Properties.Precision = 2
        Me.ceFakturnaPovrsina.Size = New System.Drawing.Size(197, 20)
        Me.ceFakturnaPovrsina.TabIndex = 34
        '
        'lblVrstaIzvedbe
        '
        Me.lblVrstaIzvedbe.Location = New System.Drawing.Point(125, 63)
        Me.lblVrstaIzvedbe.Name = "lblVrstaIzvedbe"
        Me.lblVrstaIzvedbe.Size = New System.Drawing.Size(74, 13)
        Me.lblVrstaIzvedbe.TabIndex = 33
        Me.lblVrstaIzvedbe.Text = "lblVrstaIzvedbe"
        '
        'cboVrstaIzvedbe
        '
        Me.cboVrstaIzvedbe.EnterMoveNextControl = True
        Me.cboVrstaIzvedbe.Location = New System.Drawing.Point(242, 60)
        Me.cboVrstaIzvedbe.Name = "cboVrstaIzvedbe"
        Me.cboVrstaIzvedbe.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrstaIzvedbe.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrstaIzvedbe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboVrstaIzvedbe.Properties.ImmediatePopup = True
        Me.cboVrstaIzvedbe.Properties.NullText = ""
        Me.cboVrstaIzvedbe.Properties.ShowFooter = False
        Me.cboVrstaIzvedbe.Properties.ShowHeader = False
        Me.cboVrstaIzvedbe.Size = New System.Drawing.Size(197, 20)
        Me.cboVrstaIzvedbe.TabIndex = 32
        '
        'lblPoslovni
        '
        Me.lblPoslovni.Location = New System.Drawing.Point(125, 37)
        Me.lblPoslovni.Name = "lblPoslovni"
        Me.lblPoslovni.Size = New System.Drawing.Size(49, 13)
        Me.lblPoslovni.TabIndex = 31
        Me.lblPoslovni.Text = "lblPoslovni"
        '
        'cboPoslovni
        '
        Me.cboPoslovni.EnterMoveNextControl = True
        Me.cboPoslovni.Location = New System.Drawing.Point(242, 34)
        Me.cboPoslovni.Name = "cboPoslovni"
        Me.cboPoslovni.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboPoslovni.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboPoslovni.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboPoslovni.Properties.ImmediatePopup = True
        Me.cboPoslovni.Properties.NullText = ""
        Me.cboPoslovni.Properties.ShowFooter = False
        Me.cboPoslovni.Properties.ShowHeader = False
        Me.cboPoslovni.Size = New System.Drawing.Size(197, 20)
        Me.cboPoslovni.TabIndex = 30
        '
        'btnIzmjeniPos
        '
        Me.btnIzmjeniPos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniPos.Location = New System.Drawing.Point(3, 390)
        Me.btnIzmjeniPos.Name = "btnIzmjeniPos"
        Me.btnIzmjeniPos.Size = New System.Drawing.Size(85, 26)
        Me.btnIzmjeniPos.TabIndex = 53
        Me.btnIzmjeniPos.Text = "izmjeni"
        '
        'btnNoviPos
        '
        Me.btnNoviPos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNoviPos.Location = New System.Drawing.Point(554, 390)
        Me.btnNoviPos.Name = "btnNoviPos"
        Me.btnNoviPos.Size = New System.Drawing.Size(85, 26)
        Me.btnNoviPos.TabIndex = 52
        Me.btnNoviPos.Text = "Novi"
        '
        'GCPoslovni
        '
        Me.GCPoslovni.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPoslovni.Location = New System.Drawing.Point(3, 3)
        Me.GCPoslovni.MainView = Me.GWPoslovni
        Me.GCPoslovni.Name = "GCPoslovni"
        Me.GCPoslovni.Size = New System.Drawing.Size(636, 381)
        Me.GCPoslovni.TabIndex = 51
        Me.GCPoslovni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GWPoslovni})
        '
        'GWPoslovni
        '
        Me.GWPoslovni.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_ID, Me.col_Broj, Me.col_Naziv, Me.col_Povrsina, Me.col_FakturnaPovrsina, Me.col_VrstaIzvedbe, Me.col_Cijena, Me.col_CijenaRez, Me.col_PrihodPosto})
        Me.GWPoslovni.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GWPoslovni.GridControl = Me.GCPoslovni
        Me.GWPoslovni.Name = "GWPoslovni"
        Me.GWPoslovni.OptionsBehavior.ReadOnly = True
        Me.GWPoslovni.OptionsCustomization.AllowGroup = False
        Me.GWPoslovni.OptionsFilter.AllowFilterEditor = False
        Me.GWPoslovni.OptionsLayout.StoreAllOptions = True
        Me.GWPoslovni.OptionsLayout.StoreAppearance = True
        Me.GWPoslovni.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GWPoslovni.OptionsView.ShowGroupPanel = False
        Me.GWPoslovni.OptionsView.ShowIndicator = False
        '
        'col_ID
        '
        Me.col_ID.FieldName = "UPP_ID"
        Me.col_ID.Name = "col_ID"
        Me.col_ID.OptionsColumn.AllowEdit = False
        Me.col_ID.OptionsColumn.AllowFocus = False
        Me.col_ID.OptionsColumn.FixedWidth = True
        Me.col_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.col_ID.Width = 81
        '
        'col_Broj
        '
        Me.col_Broj.FieldName = "PP_BROJ"
        Me.col_Broj.Name = "col_Broj"
        Me.col_Broj.OptionsColumn.AllowEdit = False
        Me.col_Broj.OptionsColumn.AllowFocus = False
        Me.col_Broj.Visible = True
        Me.col_Broj.VisibleIndex = 0
        Me.col_Broj.Width = 77
        '
        'col_Naziv
        '
        Me.col_Naziv.FieldName = "PP_NAZIV"
        Me.col_Naziv.Name = "col_Naziv"
        Me.col_Naziv.OptionsColumn.AllowEdit = False
        Me.col_Naziv.OptionsColumn.AllowFocus = False
        Me.col_Naziv.Visible = True
        Me.col_Naziv.VisibleIndex = 1
        Me.col_Naziv.Width = 99
        '
        'col_Povrsina
        '
        Me.col_Povrsina.AppearanceCell.Options.UseTextOptions = True
        Me.col_Povrsina.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Povrsina.AppearanceHeader.Options.UseTextOptions = True
        Me.col_Povrsina.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Povrsina.DisplayFormat.FormatString = "n2"
        Me.col_Povrsina.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_Povrsina.FieldName = "PP_POVRSINA"
        Me.col_Povrsina.Name = "col_Povrsina"
        Me.col_Povrsina.OptionsColumn.AllowEdit = False
        Me.col_Povrsina.OptionsColumn.AllowFocus = False
        Me.col_Povrsina.Visible = True
        Me.col_Povrsina.VisibleIndex = 2
        Me.col_Povrsina.Width = 86
        '
        'col_FakturnaPovrsina
        '
        Me.col_FakturnaPovrsina.AppearanceCell.Options.UseTextOptions = True
        Me.col_FakturnaPovrsina.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_FakturnaPovrsina.AppearanceHeader.Options.UseTextOptions = True
        Me.col_FakturnaPovrsina.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_FakturnaPovrsina.DisplayFormat.FormatString = "n2"
        Me.col_FakturnaPovrsina.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_FakturnaPovrsina.FieldName = "UPP_FAKTURNAPOVRSINA"
        Me.col_FakturnaPovrsina.Name = "col_FakturnaPovrsina"
        Me.col_FakturnaPovrsina.OptionsColumn.AllowEdit = False
        Me.col_FakturnaPovrsina.OptionsColumn.AllowFocus = False
        Me.col_FakturnaPovrsina.Visible = True
        Me.col_FakturnaPovrsina.VisibleIndex = 3
        Me.col_FakturnaPovrsina.Width = 90
        '
        'col_VrstaIzvedbe
        '
        Me.col_VrstaIzvedbe.FieldName = "VI_NAZIV"
        Me.col_VrstaIzvedbe.Name = "col_VrstaIzvedbe"
        Me.col_VrstaIzvedbe.OptionsColumn.AllowEdit = False
        Me.col_VrstaIzvedbe.OptionsColumn.AllowFocus = False
        Me.col_VrstaIzvedbe.Visible = True
        Me.col_VrstaIzvedbe.VisibleIndex = 4
        Me.col_VrstaIzvedbe.Width = 107
        '
        'col_Cijena
        '
        Me.col_Cijena.AppearanceCell.Options.UseTextOptions = True
        Me.col_Cijena.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Cijena.AppearanceHeader.Options.UseTextOptions = True
        Me.col_Cijena.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Cijena.DisplayFormat.FormatString = "n2"
        Me.col_Cijena.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_Cijena.FieldName = "UPP_CIJENA"
        Me.col_Cijena.Name = "col_Cijena"
        Me.col_Cijena.OptionsColumn.AllowEdit = False
        Me.col_Cijena.OptionsColumn.AllowFocus = False
        Me.col_Cijena.Visible = True
        Me.col_Cijena.VisibleIndex = 5
        Me.col_Cijena.Width = 95
        '
        'col_CijenaRez
        '
        Me.col_CijenaRez.AppearanceCell.Options.UseTextOptions = True
        Me.col_CijenaRez.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_CijenaRez.AppearanceHeader.Options.UseTextOptions = True
        Me.col_CijenaRez.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_CijenaRez.DisplayFormat.FormatString = "n2"
        Me.col_CijenaRez.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_CijenaRez.FieldName = "UPP_CIJENAREZ"
        Me.col_CijenaRez.Name = "col_CijenaRez"
        Me.col_CijenaRez.OptionsColumn.AllowEdit = False
        Me.col_CijenaRez.OptionsColumn.AllowFocus = False
        Me.col_CijenaRez.Visible = True
        Me.col_CijenaRez.VisibleIndex = 6
        Me.col_CijenaRez.Width = 78
        '
        'col_PrihodPosto
        '
        Me.col_PrihodPosto.AppearanceCell.Options.UseTextOptions = True
        Me.col_PrihodPosto.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_PrihodPosto.AppearanceHeader.Options.UseTextOptions = True
        Me.col_PrihodPosto.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_PrihodPosto.Caption = "prihod posto"
        Me.col_PrihodPosto.DisplayFormat.FormatString = "n3"
        Me.col_PrihodPosto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_PrihodPosto.FieldName = "UPP_PRIHODPOSTO"
        Me.col_PrihodPosto.Name = "col_PrihodPosto"
        Me.col_PrihodPosto.OptionsColumn.AllowEdit = False
        Me.col_PrihodPosto.OptionsColumn.AllowFocus = False
        Me.col_PrihodPosto.Visible = True
        Me.col_PrihodPosto.VisibleIndex = 7
        '
        'xTPEurostat
        '
        Me.xTPEurostat.Controls.Add(Me.GPEurostat)
        Me.xTPEurostat.Controls.Add(Me.cmdIzmjeniEurostat)
        Me.xTPEurostat.Controls.Add(Me.cmdNoviEurostat)
        Me.xTPEurostat.Controls.Add(Me.GCEurostat)
        Me.xTPEurostat.Name = "xTPEurostat"
        Me.xTPEurostat.Size = New System.Drawing.Size(648, 426)
        Me.xTPEurostat.Text = "eurostat"
        '
        'GPEurostat
        '
        Me.GPEurostat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GPEurostat.Controls.Add(Me.deEurostatDatum)
        Me.GPEurostat.Controls.Add(Me.lblEurostatIznos)
        Me.GPEurostat.Controls.Add(Me.ceEurostatIznos)
        Me.GPEurostat.Controls.Add(Me.lblEurostatDatum)
        Me.GPEurostat.Location = New System.Drawing.Point(4, 302)
        Me.GPEurostat.Name = "GPEurostat"
        Me.GPEurostat.Size = New System.Drawing.Size(636, 82)
        Me.GPEurostat.TabIndex = 0
        Me.GPEurostat.Visible = False
        '
        'deEurostatDatum
        '
        Me.deEurostatDatum.EditValue = Nothing
        Me.deEurostatDatum.EnterMoveNextControl = True
        Me.deEurostatDatum.Location = New System.Drawing.Point(246, 23)
        Me.deEurostatDatum.Name = "deEurostatDatum"
        Me.deEurostatDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deEurostatDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deEurostatDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deEurostatDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deEurostatDatum.Properties.Mask.EditMask = ""
        Me.deEurostatDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deEurostatDatum.Properties.MaxLength = 100
        Me.deEurostatDatum.Size = New System.Drawing.Size(197, 20)
        Me.deEurostatDatum.TabIndex = 1
        '
        'lblEurostatIznos
        '
        Me.lblEurostatIznos.Location = New System.Drawing.Point(129, 52)
        Me.lblEurostatIznos.Name = "lblEurostatIznos"
        Me.lblEurostatIznos.Size = New System.Drawing.Size(77, 13)
        Me.lblEurostatIznos.TabIndex = 41
        Me.lblEurostatIznos.Text = "lblEurostatIznos"
        '
        'ceEurostatIznos
        '
        Me.ceEurostatIznos.EnterMoveNextControl = True
        Me.ceEurostatIznos.Location = New System.Drawing.Point(246, 49)
        Me.ceEurostatIznos.Name = "ceEurostatIznos"
        Me.ceEurostatIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceEurostatIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceEurostatIznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceEurostatIznos.Properties.DisplayFormat.FormatString = "n4"
        Me.ceEurostatIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceEurostatIznos.Properties.EditFormat.FormatString = "n4"
        Me.ceEurostatIznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceEurostatIznos.Properties.Mask.EditMask = "n4"
        Me.ceEurostatIznos.Properties.Precision = 4
        Me.ceEurostatIznos.Size = New System.Drawing.Size(197, 20)
        Me.ceEurostatIznos.TabIndex = 2
        '
        'lblEurostatDatum
        '
        Me.lblEurostatDatum.Location = New System.Drawing.Point(129, 26)
        Me.lblEurostatDatum.Name = "lblEurostatDatum"
        Me.lblEurostatDatum.Size = New System.Drawing.Size(82, 13)
        Me.lblEurostatDatum.TabIndex = 39
        Me.lblEurostatDatum.Text = "lblEurostatDatum"
        '
        'cmdIzmjeniEurostat
        '
        Me.cmdIzmjeniEurostat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdIzmjeniEurostat.Location = New System.Drawing.Point(4, 390)
        Me.cmdIzmjeniEurostat.Name = "cmdIzmjeniEurostat"
        Me.cmdIzmjeniEurostat.Size = New System.Drawing.Size(85, 26)
        Me.cmdIzmjeniEurostat.TabIndex = 4
        Me.cmdIzmjeniEurostat.Text = "izmjeni"
        '
        'cmdNoviEurostat
        '
        Me.cmdNoviEurostat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNoviEurostat.Location = New System.Drawing.Point(555, 390)
        Me.cmdNoviEurostat.Name = "cmdNoviEurostat"
        Me.cmdNoviEurostat.Size = New System.Drawing.Size(85, 26)
        Me.cmdNoviEurostat.TabIndex = 3
        Me.cmdNoviEurostat.Text = "Novi"
        '
        'GCEurostat
        '
        Me.GCEurostat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCEurostat.Location = New System.Drawing.Point(4, 3)
        Me.GCEurostat.MainView = Me.GVEurostat
        Me.GCEurostat.Name = "GCEurostat"
        Me.GCEurostat.Size = New System.Drawing.Size(636, 381)
        Me.GCEurostat.TabIndex = 53
        Me.GCEurostat.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVEurostat})
        '
        'GVEurostat
        '
        Me.GVEurostat.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUGE_ID, Me.colUGE_DATUM, Me.colUGE_IZNOS})
        Me.GVEurostat.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVEurostat.GridControl = Me.GCEurostat
        Me.GVEurostat.Name = "GVEurostat"
        Me.GVEurostat.OptionsBehavior.ReadOnly = True
        Me.GVEurostat.OptionsCustomization.AllowGroup = False
        Me.GVEurostat.OptionsFilter.AllowFilterEditor = False
        Me.GVEurostat.OptionsLayout.StoreAllOptions = True
        Me.GVEurostat.OptionsLayout.StoreAppearance = True
        Me.GVEurostat.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVEurostat.OptionsView.ShowGroupPanel = False
        Me.GVEurostat.OptionsView.ShowIndicator = False
        '
        'colUGE_ID
        '
        Me.colUGE_ID.Caption = "ID"
        Me.colUGE_ID.FieldName = "UGE_ID"
        Me.colUGE_ID.Name = "colUGE_ID"
        Me.colUGE_ID.OptionsColumn.AllowEdit = False
        Me.colUGE_ID.OptionsColumn.AllowFocus = False
        Me.colUGE_ID.OptionsColumn.FixedWidth = True
        Me.colUGE_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colUGE_ID.Width = 81
        '
        'colUGE_DATUM
        '
        Me.colUGE_DATUM.Caption = "datum"
        Me.colUGE_DATUM.DisplayFormat.FormatString = "d"
        Me.colUGE_DATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colUGE_DATUM.FieldName = "UGE_DATUM"
        Me.colUGE_DATUM.Name = "colUGE_DATUM"
        Me.colUGE_DATUM.OptionsColumn.AllowEdit = False
        Me.colUGE_DATUM.OptionsColumn.AllowFocus = False
        Me.colUGE_DATUM.Visible = True
        Me.colUGE_DATUM.VisibleIndex = 0
        Me.colUGE_DATUM.Width = 127
        '
        'colUGE_IZNOS
        '
        Me.colUGE_IZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.colUGE_IZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUGE_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colUGE_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUGE_IZNOS.Caption = "iznos"
        Me.colUGE_IZNOS.DisplayFormat.FormatString = "n4"
        Me.colUGE_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUGE_IZNOS.FieldName = "UGE_IZNOS"
        Me.colUGE_IZNOS.Name = "colUGE_IZNOS"
        Me.colUGE_IZNOS.OptionsColumn.AllowEdit = False
        Me.colUGE_IZNOS.OptionsColumn.AllowFocus = False
        Me.colUGE_IZNOS.Visible = True
        Me.colUGE_IZNOS.VisibleIndex = 1
        Me.colUGE_IZNOS.Width = 212
        '
        'xTPDokumenti
        '
        Me.xTPDokumenti.Controls.Add(Me.cmdNoviDok)
        Me.xTPDokumenti.Controls.Add(Me.GCDokumenti)
        Me.xTPDokumenti.Name = "xTPDokumenti"
        Me.xTPDokumenti.Size = New System.Drawing.Size(648, 426)
        Me.xTPDokumenti.Text = "dokumenti"
        '
        'cmdNoviDok
        '
        Me.cmdNoviDok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNoviDok.Location = New System.Drawing.Point(556, 384)
        Me.cmdNoviDok.Name = "cmdNoviDok"
        Me.cmdNoviDok.Size = New System.Drawing.Size(85, 26)
        Me.cmdNoviDok.TabIndex = 5
        Me.cmdNoviDok.Text = "novi"
        '
        'GCDokumenti
        '
        Me.GCDokumenti.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCDokumenti.Location = New System.Drawing.Point(3, 3)
        Me.GCDokumenti.MainView = Me.GVDokumenti
        Me.GCDokumenti.Name = "GCDokumenti"
        Me.GCDokumenti.Size = New System.Drawing.Size(638, 372)
        Me.GCDokumenti.TabIndex = 2
        Me.GCDokumenti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVDokumenti})
        '
        'GVDokumenti
        '
        Me.GVDokumenti.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNaziv, Me.colEkstenzija, Me.colDatum, Me.colVelicina, Me.colOpis, Me.colDirektorij})
        Me.GVDokumenti.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVDokumenti.GridControl = Me.GCDokumenti
        Me.GVDokumenti.Name = "GVDokumenti"
        Me.GVDokumenti.OptionsBehavior.ReadOnly = True
        Me.GVDokumenti.OptionsCustomization.AllowGroup = False
        Me.GVDokumenti.OptionsFilter.AllowFilterEditor = False
        Me.GVDokumenti.OptionsLayout.StoreAllOptions = True
        Me.GVDokumenti.OptionsLayout.StoreAppearance = True
        Me.GVDokumenti.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVDokumenti.OptionsView.ShowGroupPanel = False
        Me.GVDokumenti.OptionsView.ShowIndicator = False
        '
        'colNaziv
        '
        Me.colNaziv.FieldName = "Naziv"
        Me.colNaziv.Name = "colNaziv"
        Me.colNaziv.OptionsColumn.AllowEdit = False
        Me.colNaziv.OptionsColumn.AllowFocus = False
        Me.colNaziv.OptionsColumn.FixedWidth = True
        Me.colNaziv.OptionsColumn.ShowInCustomizationForm = False
        Me.colNaziv.Visible = True
        Me.colNaziv.VisibleIndex = 0
        Me.colNaziv.Width = 250
        '
        'colEkstenzija
        '
        Me.colEkstenzija.FieldName = "Ekstenzija"
        Me.colEkstenzija.Name = "colEkstenzija"
        Me.colEkstenzija.OptionsColumn.AllowEdit = False
        Me.colEkstenzija.OptionsColumn.AllowFocus = False
        Me.colEkstenzija.OptionsColumn.ShowInCustomizationForm = False
        Me.colEkstenzija.Width = 85
        '
        'colDatum
        '
        Me.colDatum.AppearanceHeader.Options.UseTextOptions = True
        Me.colDatum.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDatum.FieldName = "Datum"
        Me.colDatum.Name = "colDatum"
        Me.colDatum.OptionsColumn.AllowEdit = False
        Me.colDatum.OptionsColumn.AllowFocus = False
        Me.colDatum.Visible = True
        Me.colDatum.VisibleIndex = 1
        Me.colDatum.Width = 95
        '
        'colVelicina
        '
        Me.colVelicina.AppearanceCell.Options.UseTextOptions = True
        Me.colVelicina.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVelicina.AppearanceHeader.Options.UseTextOptions = True
        Me.colVelicina.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVelicina.DisplayFormat.FormatString = "n2"
        Me.colVelicina.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVelicina.FieldName = "Velicina"
        Me.colVelicina.Name = "colVelicina"
        Me.colVelicina.OptionsColumn.AllowEdit = False
        Me.colVelicina.OptionsColumn.AllowFocus = False
        Me.colVelicina.Visible = True
        Me.colVelicina.VisibleIndex = 2
        Me.colVelicina.Width = 99
        '
        'colOpis
        '
        Me.colOpis.FieldName = "Opis"
        Me.colOpis.Name = "colOpis"
        Me.colOpis.OptionsColumn.AllowEdit = False
        Me.colOpis.OptionsColumn.AllowFocus = False
        Me.colOpis.Width = 192
        '
        'colDirektorij
        '
        Me.colDirektorij.FieldName = "Direktorij"
        Me.colDirektorij.Name = "colDirektorij"
        Me.colDirektorij.OptionsColumn.AllowEdit = False
        Me.colDirektorij.OptionsColumn.AllowFocus = False
        '
        'xTPAlerti
        '
        Me.xTPAlerti.Controls.Add(Me.GPAlerti)
        Me.xTPAlerti.Controls.Add(Me.cmdIzmjeniAlert)
        Me.xTPAlerti.Controls.Add(Me.cmdNoviAlert)
        Me.xTPAlerti.Controls.Add(Me.GCAlerti)
        Me.xTPAlerti.Name = "xTPAlerti"
        Me.xTPAlerti.Size = New System.Drawing.Size(648, 426)
        Me.xTPAlerti.Text = "alerti"
        '
        'GPAlerti
        '
        Me.GPAlerti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GPAlerti.Controls.Add(Me.ceAlertAktivno)
        Me.GPAlerti.Controls.Add(Me.deAlertiDatum)
        Me.GPAlerti.Controls.Add(Me.lblAlertTekst)
        Me.GPAlerti.Controls.Add(Me.lblAlertiDatum)
        Me.GPAlerti.Controls.Add(Me.txtAlertTekst)
        Me.GPAlerti.Location = New System.Drawing.Point(3, 278)
        Me.GPAlerti.Name = "GPAlerti"
        Me.GPAlerti.Size = New System.Drawing.Size(636, 97)
        Me.GPAlerti.TabIndex = 0
        Me.GPAlerti.Visible = False
        '
        'ceAlertAktivno
        '
        Me.ceAlertAktivno.Location = New System.Drawing.Point(246, 73)
        Me.ceAlertAktivno.Name = "ceAlertAktivno"
        Me.ceAlertAktivno.Properties.Caption = "ceAlertAktivno"
        Me.ceAlertAktivno.Size = New System.Drawing.Size(359, 20)
        Me.ceAlertAktivno.TabIndex = 3
        '
        'deAlertiDatum
        '
        Me.deAlertiDatum.EditValue = Nothing
        Me.deAlertiDatum.EnterMoveNextControl = True
        Me.deAlertiDatum.Location = New System.Drawing.Point(246, 23)
        Me.deAlertiDatum.Name = "deAlertiDatum"
        Me.deAlertiDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deAlertiDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deAlertiDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.deAlertiDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deAlertiDatum.Properties.Mask.EditMask = ""
        Me.deAlertiDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deAlertiDatum.Properties.MaxLength = 100
        Me.deAlertiDatum.Size = New System.Drawing.Size(197, 20)
        Me.deAlertiDatum.TabIndex = 1
        '
        'lblAlertTekst
        '
        Me.lblAlertTekst.Location = New System.Drawing.Point(129, 52)
        Me.lblAlertTekst.Name = "lblAlertTekst"
        Me.lblAlertTekst.Size = New System.Drawing.Size(59, 13)
        Me.lblAlertTekst.TabIndex = 41
        Me.lblAlertTekst.Text = "lblAlertTekst"
        '
        'lblAlertiDatum
        '
        Me.lblAlertiDatum.Location = New System.Drawing.Point(129, 26)
        Me.lblAlertiDatum.Name = "lblAlertiDatum"
        Me.lblAlertiDatum.Size = New System.Drawing.Size(66, 13)
        Me.lblAlertiDatum.TabIndex = 39
        Me.lblAlertiDatum.Text = "lblAlertiDatum"
        '
        'txtAlertTekst
        '
        Me.txtAlertTekst.Location = New System.Drawing.Point(246, 49)
        Me.txtAlertTekst.Name = "txtAlertTekst"
        Me.txtAlertTekst.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtAlertTekst.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAlertTekst.Properties.MaxLength = 100
        Me.txtAlertTekst.Size = New System.Drawing.Size(359, 20)
        Me.txtAlertTekst.TabIndex = 2
        '
        'cmdIzmjeniAlert
        '
        Me.cmdIzmjeniAlert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdIzmjeniAlert.Location = New System.Drawing.Point(3, 387)
        Me.cmdIzmjeniAlert.Name = "cmdIzmjeniAlert"
        Me.cmdIzmjeniAlert.Size = New System.Drawing.Size(85, 26)
        Me.cmdIzmjeniAlert.TabIndex = 6
        Me.cmdIzmjeniAlert.Text = "izmjeni"
        '
        'cmdNoviAlert
        '
        Me.cmdNoviAlert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNoviAlert.Location = New System.Drawing.Point(554, 387)
        Me.cmdNoviAlert.Name = "cmdNoviAlert"
        Me.cmdNoviAlert.Size = New System.Drawing.Size(85, 26)
        Me.cmdNoviAlert.TabIndex = 5
        Me.cmdNoviAlert.Text = "Novi"
        '
        'GCAlerti
        '
        Me.GCAlerti.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCAlerti.Location = New System.Drawing.Point(3, 3)
        Me.GCAlerti.MainView = Me.GVAlerti
        Me.GCAlerti.Name = "GCAlerti"
        Me.GCAlerti.Size = New System.Drawing.Size(638, 372)
        Me.GCAlerti.TabIndex = 3
        Me.GCAlerti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVAlerti})
        '
        'GVAlerti
        '
        Me.GVAlerti.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAL_ID, Me.colAL_DATUM, Me.colAL_TEKST, Me.colAL_AKTIVNO})
        Me.GVAlerti.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVAlerti.GridControl = Me.GCAlerti
        Me.GVAlerti.Name = "GVAlerti"
        Me.GVAlerti.OptionsBehavior.ReadOnly = True
        Me.GVAlerti.OptionsCustomization.AllowGroup = False
        Me.GVAlerti.OptionsFilter.AllowFilterEditor = False
        Me.GVAlerti.OptionsLayout.StoreAllOptions = True
        Me.GVAlerti.OptionsLayout.StoreAppearance = True
        Me.GVAlerti.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVAlerti.OptionsView.ShowGroupPanel = False
        Me.GVAlerti.OptionsView.ShowIndicator = False
        '
        'colAL_ID
        '
        Me.colAL_ID.Caption = "ID"
        Me.colAL_ID.FieldName = "AL_ID"
        Me.colAL_ID.Name = "colAL_ID"
        Me.colAL_ID.OptionsColumn.AllowEdit = False
        Me.colAL_ID.OptionsColumn.AllowFocus = False
        Me.colAL_ID.OptionsColumn.FixedWidth = True
        Me.colAL_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colAL_ID.Width = 250
        '
        'colAL_DATUM
        '
        Me.colAL_DATUM.Caption = "datum"
        Me.colAL_DATUM.DisplayFormat.FormatString = "d"
        Me.colAL_DATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colAL_DATUM.FieldName = "AL_DATUM"
        Me.colAL_DATUM.Name = "colAL_DATUM"
        Me.colAL_DATUM.OptionsColumn.AllowEdit = False
        Me.colAL_DATUM.OptionsColumn.AllowFocus = False
        Me.colAL_DATUM.Visible = True
        Me.colAL_DATUM.VisibleIndex = 0
        Me.colAL_DATUM.Width = 113
        '
        'colAL_TEKST
        '
        Me.colAL_TEKST.Caption = "tekts"
        Me.colAL_TEKST.FieldName = "AL_TEKST"
        Me.colAL_TEKST.Name = "colAL_TEKST"
        Me.colAL_TEKST.OptionsColumn.AllowEdit = False
        Me.colAL_TEKST.OptionsColumn.AllowFocus = False
        Me.colAL_TEKST.Visible = True
        Me.colAL_TEKST.VisibleIndex = 1
        Me.colAL_TEKST.Width = 436
        '
        'colAL_AKTIVNO
        '
        Me.colAL_AKTIVNO.Caption = "aktivno"
        Me.colAL_AKTIVNO.FieldName = "AL_AKTIVNO"
        Me.colAL_AKTIVNO.Name = "colAL_AKTIVNO"
        Me.colAL_AKTIVNO.OptionsColumn.AllowEdit = False
        Me.colAL_AKTIVNO.OptionsColumn.AllowFocus = False
        Me.colAL_AKTIVNO.Visible = True
        Me.colAL_AKTIVNO.VisibleIndex = 2
        Me.colAL_AKTIVNO.Width = 87
        '
        'xTPOstaleUsluge
        '
        Me.xTPOstaleUsluge.Controls.Add(Me.GPOstale)
        Me.xTPOstaleUsluge.Controls.Add(Me.btnIzmjeniOstale)
        Me.xTPOstaleUsluge.Controls.Add(Me.btnNoviOstale)
        Me.xTPOstaleUsluge.Controls.Add(Me.GCOstale)
        Me.xTPOstaleUsluge.Name = "xTPOstaleUsluge"
        Me.xTPOstaleUsluge.Size = New System.Drawing.Size(648, 426)
        Me.xTPOstaleUsluge.Text = "x_ostale usluge"
        '
        'GPOstale
        '
        Me.GPOstale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GPOstale.Controls.Add(Me.lblVrstaFakturisanja2)
        Me.GPOstale.Controls.Add(Me.cboVrstaFakturisanja2)
        Me.GPOstale.Controls.Add(Me.lblIznos)
        Me.GPOstale.Controls.Add(Me.ceIznos)
        Me.GPOstale.Controls.Add(Me.lbnSifra)
        Me.GPOstale.Controls.Add(Me.txtSifra)
        Me.GPOstale.Controls.Add(Me.lblSifra)
        Me.GPOstale.Location = New System.Drawing.Point(3, 205)
        Me.GPOstale.Name = "GPOstale"
        Me.GPOstale.Size = New System.Drawing.Size(634, 179)
        Me.GPOstale.TabIndex = 56
        Me.GPOstale.Visible = False
        '
        'lblVrstaFakturisanja2
        '
        Me.lblVrstaFakturisanja2.Location = New System.Drawing.Point(128, 99)
        Me.lblVrstaFakturisanja2.Name = "lblVrstaFakturisanja2"
        Me.lblVrstaFakturisanja2.Size = New System.Drawing.Size(100, 13)
        Me.lblVrstaFakturisanja2.TabIndex = 38
        Me.lblVrstaFakturisanja2.Text = "lblVrstaFakturisanja2"
        '
        'cboVrstaFakturisanja2
        '
        Me.cboVrstaFakturisanja2.EnterMoveNextControl = True
        Me.cboVrstaFakturisanja2.Location = New System.Drawing.Point(245, 96)
        Me.cboVrstaFakturisanja2.Name = "cboVrstaFakturisanja2"
        Me.cboVrstaFakturisanja2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrstaFakturisanja2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrstaFakturisanja2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboVrstaFakturisanja2.Properties.ImmediatePopup = True
        Me.cboVrstaFakturisanja2.Properties.NullText = ""
        Me.cboVrstaFakturisanja2.Properties.ShowFooter = False
        Me.cboVrstaFakturisanja2.Properties.ShowHeader = False
        Me.cboVrstaFakturisanja2.Size = New System.Drawing.Size(126, 20)
        Me.cboVrstaFakturisanja2.TabIndex = 36
        '
        'lblIznos
        '
        Me.lblIznos.Location = New System.Drawing.Point(128, 73)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Size = New System.Drawing.Size(36, 13)
        Me.lblIznos.TabIndex = 36
        Me.lblIznos.Text = "lblIznos"
        '
        'ceIznos
        '
        Me.ceIznos.EnterMoveNextControl = True
        Me.ceIznos.Location = New System.Drawing.Point(245, 70)
        Me.ceIznos.Name = "ceIznos"
        Me.ceIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceIznos.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos.Properties.EditFormat.FormatString = "n2"
        Me.ceIznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos.Properties.Mask.EditMask = "n2"
        Me.ceIznos.Properties.Precision = 2
        Me.ceIznos.Size = New System.Drawing.Size(126, 20)
        Me.ceIznos.TabIndex = 35
        '
        'lbnSifra
        '
        Me.lbnSifra.Location = New System.Drawing.Point(377, 47)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(36, 13)
        Me.lbnSifra.TabIndex = 34
        Me.lbnSifra.Text = "lbnSifra"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(245, 44)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 13
        Me.txtSifra.Size = New System.Drawing.Size(126, 20)
        Me.txtSifra.TabIndex = 33
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(128, 47)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 32
        Me.lblSifra.Text = "lblSifra"
        '
        'btnIzmjeniOstale
        '
        Me.btnIzmjeniOstale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniOstale.Location = New System.Drawing.Point(3, 390)
        Me.btnIzmjeniOstale.Name = "btnIzmjeniOstale"
        Me.btnIzmjeniOstale.Size = New System.Drawing.Size(85, 26)
        Me.btnIzmjeniOstale.TabIndex = 55
        Me.btnIzmjeniOstale.Text = "izmjeni"
        '
        'btnNoviOstale
        '
        Me.btnNoviOstale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNoviOstale.Location = New System.Drawing.Point(552, 390)
        Me.btnNoviOstale.Name = "btnNoviOstale"
        Me.btnNoviOstale.Size = New System.Drawing.Size(85, 26)
        Me.btnNoviOstale.TabIndex = 54
        Me.btnNoviOstale.Text = "Novi"
        '
        'GCOstale
        '
        Me.GCOstale.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCOstale.Location = New System.Drawing.Point(3, 3)
        Me.GCOstale.MainView = Me.GWOstale
        Me.GCOstale.Name = "GCOstale"
        Me.GCOstale.Size = New System.Drawing.Size(636, 381)
        Me.GCOstale.TabIndex = 52
        Me.GCOstale.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GWOstale})
        '
        'GWOstale
        '
        Me.GWOstale.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.cou_ID, Me.cou_ART_SIFRA, Me.cou_ART_NAZIV, Me.cou_Iznos, Me.col_VrstaFakturisanja2})
        Me.GWOstale.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GWOstale.GridControl = Me.GCOstale
        Me.GWOstale.Name = "GWOstale"
        Me.GWOstale.OptionsBehavior.ReadOnly = True
        Me.GWOstale.OptionsCustomization.AllowGroup = False
        Me.GWOstale.OptionsFilter.AllowFilterEditor = False
        Me.GWOstale.OptionsLayout.StoreAllOptions = True
        Me.GWOstale.OptionsLayout.StoreAppearance = True
        Me.GWOstale.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GWOstale.OptionsView.ShowGroupPanel = False
        Me.GWOstale.OptionsView.ShowIndicator = False
        '
        'cou_ID
        '
        Me.cou_ID.FieldName = "OU_ID"
        Me.cou_ID.Name = "cou_ID"
        Me.cou_ID.OptionsColumn.AllowEdit = False
        Me.cou_ID.OptionsColumn.AllowFocus = False
        Me.cou_ID.OptionsColumn.FixedWidth = True
        Me.cou_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.cou_ID.Width = 81
        '
        'cou_ART_SIFRA
        '
        Me.cou_ART_SIFRA.FieldName = "ART_SIFRA"
        Me.cou_ART_SIFRA.Name = "cou_ART_SIFRA"
        Me.cou_ART_SIFRA.OptionsColumn.AllowEdit = False
        Me.cou_ART_SIFRA.OptionsColumn.AllowFocus = False
        Me.cou_ART_SIFRA.Visible = True
        Me.cou_ART_SIFRA.VisibleIndex = 0
        Me.cou_ART_SIFRA.Width = 127
        '
        'cou_ART_NAZIV
        '
        Me.cou_ART_NAZIV.FieldName = "ART_NAZIV"
        Me.cou_ART_NAZIV.Name = "cou_ART_NAZIV"
        Me.cou_ART_NAZIV.OptionsColumn.AllowEdit = False
        Me.cou_ART_NAZIV.OptionsColumn.AllowFocus = False
        Me.cou_ART_NAZIV.Visible = True
        Me.cou_ART_NAZIV.VisibleIndex = 1
        Me.cou_ART_NAZIV.Width = 212
        '
        'cou_Iznos
        '
        Me.cou_Iznos.AppearanceCell.Options.UseTextOptions = True
        Me.cou_Iznos.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cou_Iznos.AppearanceHeader.Options.UseTextOptions = True
        Me.cou_Iznos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cou_Iznos.DisplayFormat.FormatString = "n2"
        Me.cou_Iznos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cou_Iznos.FieldName = "OU_IZNOS"
        Me.cou_Iznos.Name = "cou_Iznos"
        Me.cou_Iznos.OptionsColumn.AllowEdit = False
        Me.cou_Iznos.OptionsColumn.AllowFocus = False
        Me.cou_Iznos.Visible = True
        Me.cou_Iznos.VisibleIndex = 2
        Me.cou_Iznos.Width = 113
        '
        'col_VrstaFakturisanja2
        '
        Me.col_VrstaFakturisanja2.Caption = "vrts fakt"
        Me.col_VrstaFakturisanja2.FieldName = "VrstaFakturisanja"
        Me.col_VrstaFakturisanja2.Name = "col_VrstaFakturisanja2"
        Me.col_VrstaFakturisanja2.OptionsColumn.AllowEdit = False
        Me.col_VrstaFakturisanja2.OptionsColumn.AllowFocus = False
        Me.col_VrstaFakturisanja2.Visible = True
        Me.col_VrstaFakturisanja2.VisibleIndex = 3
        Me.col_VrstaFakturisanja2.Width = 182
        '
        'xTPPrihodi
        '
        Me.xTPPrihodi.Controls.Add(Me.GCGodisnji)
        Me.xTPPrihodi.Controls.Add(Me.GCPrihodi)
        Me.xTPPrihodi.Name = "xTPPrihodi"
        Me.xTPPrihodi.Size = New System.Drawing.Size(648, 426)
        Me.xTPPrihodi.Text = "x_prihodi"
        '
        'GCGodisnji
        '
        Me.GCGodisnji.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCGodisnji.Location = New System.Drawing.Point(3, 233)
        Me.GCGodisnji.MainView = Me.GVGodisnji
        Me.GCGodisnji.Name = "GCGodisnji"
        Me.GCGodisnji.Size = New System.Drawing.Size(636, 187)
        Me.GCGodisnji.TabIndex = 54
        Me.GCGodisnji.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVGodisnji})
        '
        'GVGodisnji
        '
        Me.GVGodisnji.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colA_ID, Me.colA_Broj, Me.colA_Uredjaj, Me.colA_Godina, Me.colA_Posto, Me.colA_PostoIznos})
        Me.GVGodisnji.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVGodisnji.GridControl = Me.GCGodisnji
        Me.GVGodisnji.Name = "GVGodisnji"
        Me.GVGodisnji.OptionsBehavior.ReadOnly = True
        Me.GVGodisnji.OptionsCustomization.AllowGroup = False
        Me.GVGodisnji.OptionsFilter.AllowFilterEditor = False
        Me.GVGodisnji.OptionsLayout.StoreAllOptions = True
        Me.GVGodisnji.OptionsLayout.StoreAppearance = True
        Me.GVGodisnji.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVGodisnji.OptionsView.ShowGroupPanel = False
        Me.GVGodisnji.OptionsView.ShowIndicator = False
        '
        'colA_ID
        '
        Me.colA_ID.Caption = "ID"
        Me.colA_ID.FieldName = "IP_ID"
        Me.colA_ID.Name = "colA_ID"
        Me.colA_ID.OptionsColumn.AllowEdit = False
        Me.colA_ID.OptionsColumn.AllowFocus = False
        Me.colA_ID.OptionsColumn.FixedWidth = True
        Me.colA_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colA_ID.Width = 81
        '
        'colA_Broj
        '
        Me.colA_Broj.Caption = "broj"
        Me.colA_Broj.FieldName = "PP_BROJ"
        Me.colA_Broj.Name = "colA_Broj"
        Me.colA_Broj.OptionsColumn.AllowEdit = False
        Me.colA_Broj.OptionsColumn.AllowFocus = False
        Me.colA_Broj.Visible = True
        Me.colA_Broj.VisibleIndex = 0
        Me.colA_Broj.Width = 112
        '
        'colA_Uredjaj
        '
        Me.colA_Uredjaj.Caption = "uredjaj usluga"
        Me.colA_Uredjaj.FieldName = "IP_UREDJAJ"
        Me.colA_Uredjaj.Name = "colA_Uredjaj"
        Me.colA_Uredjaj.OptionsColumn.AllowEdit = False
        Me.colA_Uredjaj.OptionsColumn.AllowFocus = False
        Me.colA_Uredjaj.Visible = True
        Me.colA_Uredjaj.VisibleIndex = 1
        Me.colA_Uredjaj.Width = 117
        '
        'colA_Godina
        '
        Me.colA_Godina.AppearanceCell.Options.UseTextOptions = True
        Me.colA_Godina.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colA_Godina.AppearanceHeader.Options.UseTextOptions = True
        Me.colA_Godina.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colA_Godina.Caption = "godina"
        Me.colA_Godina.FieldName = "IP_GODINA"
        Me.colA_Godina.Name = "colA_Godina"
        Me.colA_Godina.OptionsColumn.AllowEdit = False
        Me.colA_Godina.OptionsColumn.AllowFocus = False
        Me.colA_Godina.Visible = True
        Me.colA_Godina.VisibleIndex = 2
        Me.colA_Godina.Width = 111
        '
        'colA_Posto
        '
        Me.colA_Posto.AppearanceCell.Options.UseTextOptions = True
        Me.colA_Posto.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colA_Posto.AppearanceHeader.Options.UseTextOptions = True
        Me.colA_Posto.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colA_Posto.Caption = "prihod"
        Me.colA_Posto.DisplayFormat.FormatString = "n2"
        Me.colA_Posto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colA_Posto.FieldName = "IP_STANJE"
        Me.colA_Posto.Name = "colA_Posto"
        Me.colA_Posto.OptionsColumn.AllowEdit = False
        Me.colA_Posto.OptionsColumn.AllowFocus = False
        Me.colA_Posto.Visible = True
        Me.colA_Posto.VisibleIndex = 3
        Me.colA_Posto.Width = 240
        '
        'colA_PostoIznos
        '
        Me.colA_PostoIznos.AppearanceCell.Options.UseTextOptions = True
        Me.colA_PostoIznos.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colA_PostoIznos.AppearanceHeader.Options.UseTextOptions = True
        Me.colA_PostoIznos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colA_PostoIznos.Caption = "vrsta usluge"
        Me.colA_PostoIznos.FieldName = "VrstaUsluge"
        Me.colA_PostoIznos.Name = "colA_PostoIznos"
        Me.colA_PostoIznos.OptionsColumn.AllowEdit = False
        Me.colA_PostoIznos.OptionsColumn.AllowFocus = False
        Me.colA_PostoIznos.Visible = True
        Me.colA_PostoIznos.VisibleIndex = 4
        Me.colA_PostoIznos.Width = 54
        '
        'GCPrihodi
        '
        Me.GCPrihodi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPrihodi.Location = New System.Drawing.Point(3, 3)
        Me.GCPrihodi.MainView = Me.GVPrihodi
        Me.GCPrihodi.Name = "GCPrihodi"
        Me.GCPrihodi.Size = New System.Drawing.Size(636, 218)
        Me.GCPrihodi.TabIndex = 53
        Me.GCPrihodi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPrihodi})
        '
        'GVPrihodi
        '
        Me.GVPrihodi.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_ID, Me.colP_Broj, Me.colP_Godina, Me.colP_Mjesec, Me.colP_Prihod, Me.colP_Posto})
        Me.GVPrihodi.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVPrihodi.GridControl = Me.GCPrihodi
        Me.GVPrihodi.Name = "GVPrihodi"
        Me.GVPrihodi.OptionsBehavior.ReadOnly = True
        Me.GVPrihodi.OptionsCustomization.AllowGroup = False
        Me.GVPrihodi.OptionsFilter.AllowFilterEditor = False
        Me.GVPrihodi.OptionsLayout.StoreAllOptions = True
        Me.GVPrihodi.OptionsLayout.StoreAppearance = True
        Me.GVPrihodi.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVPrihodi.OptionsView.ShowGroupPanel = False
        Me.GVPrihodi.OptionsView.ShowIndicator = False
        '
        'colP_ID
        '
        Me.colP_ID.Caption = "ID"
        Me.colP_ID.FieldName = "IP_ID"
        Me.colP_ID.Name = "colP_ID"
        Me.colP_ID.OptionsColumn.AllowEdit = False
        Me.colP_ID.OptionsColumn.AllowFocus = False
        Me.colP_ID.OptionsColumn.FixedWidth = True
        Me.colP_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colP_ID.Width = 81
        '
        'colP_Broj
        '
        Me.colP_Broj.Caption = "broj"
        Me.colP_Broj.FieldName = "PP_BROJ"
        Me.colP_Broj.Name = "colP_Broj"
        Me.colP_Broj.OptionsColumn.AllowEdit = False
        Me.colP_Broj.OptionsColumn.AllowFocus = False
        Me.colP_Broj.Visible = True
        Me.colP_Broj.VisibleIndex = 0
        Me.colP_Broj.Width = 153
        '
        'colP_Godina
        '
        Me.colP_Godina.AppearanceCell.Options.UseTextOptions = True
        Me.colP_Godina.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colP_Godina.AppearanceHeader.Options.UseTextOptions = True
        Me.colP_Godina.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colP_Godina.Caption = "godina"
        Me.colP_Godina.FieldName = "IP_GODINA"
        Me.colP_Godina.Name = "colP_Godina"
        Me.colP_Godina.OptionsColumn.AllowEdit = False
        Me.colP_Godina.OptionsColumn.AllowFocus = False
        Me.colP_Godina.Visible = True
        Me.colP_Godina.VisibleIndex = 1
        Me.colP_Godina.Width = 94
        '
        'colP_Mjesec
        '
        Me.colP_Mjesec.AppearanceCell.Options.UseTextOptions = True
        Me.colP_Mjesec.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colP_Mjesec.AppearanceHeader.Options.UseTextOptions = True
        Me.colP_Mjesec.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colP_Mjesec.Caption = "mjesec"
        Me.colP_Mjesec.FieldName = "IP_MJESEC"
        Me.colP_Mjesec.Name = "colP_Mjesec"
        Me.colP_Mjesec.OptionsColumn.AllowEdit = False
        Me.colP_Mjesec.OptionsColumn.AllowFocus = False
        Me.colP_Mjesec.Visible = True
        Me.colP_Mjesec.VisibleIndex = 2
        Me.colP_Mjesec.Width = 89
        '
        'colP_Prihod
        '
        Me.colP_Prihod.AppearanceCell.Options.UseTextOptions = True
        Me.colP_Prihod.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colP_Prihod.AppearanceHeader.Options.UseTextOptions = True
        Me.colP_Prihod.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colP_Prihod.Caption = "prihod"
        Me.colP_Prihod.DisplayFormat.FormatString = "n2"
        Me.colP_Prihod.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colP_Prihod.FieldName = "IP_STANJE"
        Me.colP_Prihod.Name = "colP_Prihod"
        Me.colP_Prihod.OptionsColumn.AllowEdit = False
        Me.colP_Prihod.OptionsColumn.AllowFocus = False
        Me.colP_Prihod.Visible = True
        Me.colP_Prihod.VisibleIndex = 3
        Me.colP_Prihod.Width = 137
        '
        'colP_Posto
        '
        Me.colP_Posto.AppearanceCell.Options.UseTextOptions = True
        Me.colP_Posto.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colP_Posto.AppearanceHeader.Options.UseTextOptions = True
        Me.colP_Posto.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colP_Posto.Caption = "posto"
        Me.colP_Posto.DisplayFormat.FormatString = "n2"
        Me.colP_Posto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colP_Posto.FieldName = "IP_STANJE2"
        Me.colP_Posto.Name = "colP_Posto"
        Me.colP_Posto.OptionsColumn.AllowEdit = False
        Me.colP_Posto.OptionsColumn.AllowFocus = False
        Me.colP_Posto.Visible = True
        Me.colP_Posto.VisibleIndex = 4
        Me.colP_Posto.Width = 161
        '
        'GCObjekti
        '
        Me.GCObjekti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCObjekti.Location = New System.Drawing.Point(12, 84)
        Me.GCObjekti.MainView = Me.GWObjekti
        Me.GCObjekti.Name = "GCObjekti"
        Me.GCObjekti.Size = New System.Drawing.Size(173, 477)
        Me.GCObjekti.TabIndex = 58
        Me.GCObjekti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GWObjekti})
        '
        'GWObjekti
        '
        Me.GWObjekti.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_ObjekatID, Me.col_ObjekatNaziv})
        Me.GWObjekti.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GWObjekti.GridControl = Me.GCObjekti
        Me.GWObjekti.Name = "GWObjekti"
        Me.GWObjekti.OptionsBehavior.ReadOnly = True
        Me.GWObjekti.OptionsCustomization.AllowGroup = False
        Me.GWObjekti.OptionsLayout.StoreAllOptions = True
        Me.GWObjekti.OptionsLayout.StoreAppearance = True
        Me.GWObjekti.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GWObjekti.OptionsView.ShowGroupPanel = False
        Me.GWObjekti.OptionsView.ShowIndicator = False
        '
        'col_ObjekatID
        '
        Me.col_ObjekatID.FieldName = "OB_ID"
        Me.col_ObjekatID.Name = "col_ObjekatID"
        Me.col_ObjekatID.OptionsColumn.AllowEdit = False
        Me.col_ObjekatID.OptionsColumn.AllowFocus = False
        Me.col_ObjekatID.OptionsColumn.FixedWidth = True
        Me.col_ObjekatID.Visible = True
        Me.col_ObjekatID.VisibleIndex = 0
        Me.col_ObjekatID.Width = 40
        '
        'col_ObjekatNaziv
        '
        Me.col_ObjekatNaziv.FieldName = "OB_NAZIV"
        Me.col_ObjekatNaziv.Name = "col_ObjekatNaziv"
        Me.col_ObjekatNaziv.OptionsColumn.AllowEdit = False
        Me.col_ObjekatNaziv.OptionsColumn.AllowFocus = False
        Me.col_ObjekatNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_ObjekatNaziv.Visible = True
        Me.col_ObjekatNaziv.VisibleIndex = 1
        Me.col_ObjekatNaziv.Width = 129
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Soft d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'RealUgovoriForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.GCObjekti)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.IconOptions.Icon = CType(resources.GetObject("RealUgovoriForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(794, 598)
        Me.Name = "RealUgovoriForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RealUgovoriForm"
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTPOsnovno.ResumeLayout(False)
        Me.xTPOsnovno.PerformLayout()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumGarancije.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumGarancije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumPrekida.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumPrekida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumZavrsetka.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumZavrsetka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumPocetka.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumPocetka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumPredaje.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumPredaje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrstaDjelatnosti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrstaFakturisanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaslov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTPOstalo.ResumeLayout(False)
        Me.xTPOstalo.PerformLayout()
        CType(Me.txtDokaz2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDokaz1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPunomocenik2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPunomocenik1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTPProstori.ResumeLayout(False)
        CType(Me.GPPoslovni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GPPoslovni.ResumeLayout(False)
        Me.GPPoslovni.PerformLayout()
        CType(Me.cePrihodPosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijenaRez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceFakturnaPovrsina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrstaIzvedbe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPoslovni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPoslovni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GWPoslovni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTPEurostat.ResumeLayout(False)
        CType(Me.GPEurostat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GPEurostat.ResumeLayout(False)
        Me.GPEurostat.PerformLayout()
        CType(Me.deEurostatDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deEurostatDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceEurostatIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCEurostat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVEurostat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTPDokumenti.ResumeLayout(False)
        CType(Me.GCDokumenti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVDokumenti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTPAlerti.ResumeLayout(False)
        CType(Me.GPAlerti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GPAlerti.ResumeLayout(False)
        Me.GPAlerti.PerformLayout()
        CType(Me.ceAlertAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deAlertiDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deAlertiDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlertTekst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCAlerti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVAlerti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTPOstaleUsluge.ResumeLayout(False)
        CType(Me.GPOstale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GPOstale.ResumeLayout(False)
        Me.GPOstale.PerformLayout()
        CType(Me.cboVrstaFakturisanja2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCOstale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GWOstale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTPPrihodi.ResumeLayout(False)
        CType(Me.GCGodisnji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVGodisnji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPrihodi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPrihodi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCObjekti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GWObjekti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
