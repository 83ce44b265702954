Partial Class SkladForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SkladForm))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_WEB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKH_Naziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKH_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKH_Tel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKH_Fax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKH_email = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKH_Banka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKH_Racun = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKH_JIB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_Aktivno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvrsta_skladista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtObracunNabavkeP = New DevExpress.XtraEditors.TextEdit()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.lblObracunNabavke = New DevExpress.XtraEditors.LabelControl()
        Me.txtObracunNabavkeR = New DevExpress.XtraEditors.TextEdit()
        Me.txtKaloP = New DevExpress.XtraEditors.TextEdit()
        Me.lblProizvodi2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUkalkPorezProizvodi = New DevExpress.XtraEditors.TextEdit()
        Me.lblIDSkladista = New DevExpress.XtraEditors.LabelControl()
        Me.lblNazivSkladista = New DevExpress.XtraEditors.LabelControl()
        Me.txtNazivSkladista = New DevExpress.XtraEditors.TextEdit()
        Me.txtKontoP = New DevExpress.XtraEditors.TextEdit()
        Me.lblPDVOpis = New DevExpress.XtraEditors.LabelControl()
        Me.lblUkalkPorez = New DevExpress.XtraEditors.LabelControl()
        Me.txtUkalkPorez = New DevExpress.XtraEditors.TextEdit()
        Me.lblUlazniPDVUvoz = New DevExpress.XtraEditors.LabelControl()
        Me.txtUlazniPDVUvoz = New DevExpress.XtraEditors.TextEdit()
        Me.lblUlazniPDV = New DevExpress.XtraEditors.LabelControl()
        Me.txtUlazniPDV = New DevExpress.XtraEditors.TextEdit()
        Me.lblSmanjenjeVrijednosti = New DevExpress.XtraEditors.LabelControl()
        Me.txtSmanjenjeVrijednosti = New DevExpress.XtraEditors.TextEdit()
        Me.lblPovecanjeVrijednosti = New DevExpress.XtraEditors.LabelControl()
        Me.txtPovecanjeVrijednosti = New DevExpress.XtraEditors.TextEdit()
        Me.lblTrosSirovina = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrosSirovina = New DevExpress.XtraEditors.TextEdit()
        Me.lblProizvUToku = New DevExpress.XtraEditors.LabelControl()
        Me.txtProizvUToku = New DevExpress.XtraEditors.TextEdit()
        Me.lblKontaProizvodnje = New DevExpress.XtraEditors.LabelControl()
        Me.lblPDVAvansi = New DevExpress.XtraEditors.LabelControl()
        Me.txtPDVAvansi = New DevExpress.XtraEditors.TextEdit()
        Me.lblPDVInterni = New DevExpress.XtraEditors.LabelControl()
        Me.txtPDVInterni = New DevExpress.XtraEditors.TextEdit()
        Me.lblPDVDAPDV = New DevExpress.XtraEditors.LabelControl()
        Me.txtPDVGotPDV = New DevExpress.XtraEditors.TextEdit()
        Me.txtPDVNegotPDV = New DevExpress.XtraEditors.TextEdit()
        Me.lblPDVNEPDV = New DevExpress.XtraEditors.LabelControl()
        Me.txtPDVGotNEPDV = New DevExpress.XtraEditors.TextEdit()
        Me.txtPDVNegotNEPDV = New DevExpress.XtraEditors.TextEdit()
        Me.lblPDVGotovinski = New DevExpress.XtraEditors.LabelControl()
        Me.lblPDVNegotovinski = New DevExpress.XtraEditors.LabelControl()
        Me.ceWeb = New DevExpress.XtraEditors.CheckEdit()
        Me.lblVlastitiTrosak = New DevExpress.XtraEditors.LabelControl()
        Me.txtVlastitiTrosak = New DevExpress.XtraEditors.TextEdit()
        Me.lblTrosarina = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrosarina = New DevExpress.XtraEditors.TextEdit()
        Me.lblBlagajna = New DevExpress.XtraEditors.LabelControl()
        Me.txtBlagajna = New DevExpress.XtraEditors.TextEdit()
        Me.lblKalo = New DevExpress.XtraEditors.LabelControl()
        Me.txtKaloR = New DevExpress.XtraEditors.TextEdit()
        Me.lblInternaPotrosnja = New DevExpress.XtraEditors.LabelControl()
        Me.txtInternaPotrosnjaP = New DevExpress.XtraEditors.TextEdit()
        Me.txtInternaPotrosnjaR = New DevExpress.XtraEditors.TextEdit()
        Me.lblManjkovi = New DevExpress.XtraEditors.LabelControl()
        Me.txtManjkoviP = New DevExpress.XtraEditors.TextEdit()
        Me.txtManjkoviR = New DevExpress.XtraEditors.TextEdit()
        Me.lblViskovi = New DevExpress.XtraEditors.LabelControl()
        Me.txtViskoviP = New DevExpress.XtraEditors.TextEdit()
        Me.txtViskoviR = New DevExpress.XtraEditors.TextEdit()
        Me.lblRealizacija = New DevExpress.XtraEditors.LabelControl()
        Me.txtRealizacijaP = New DevExpress.XtraEditors.TextEdit()
        Me.txtRealizacijaR = New DevExpress.XtraEditors.TextEdit()
        Me.lblNabavna = New DevExpress.XtraEditors.LabelControl()
        Me.txtNabavnaP = New DevExpress.XtraEditors.TextEdit()
        Me.txtNabavnaR = New DevExpress.XtraEditors.TextEdit()
        Me.lblMarza = New DevExpress.XtraEditors.LabelControl()
        Me.txtMarzaP = New DevExpress.XtraEditors.TextEdit()
        Me.txtMarzaR = New DevExpress.XtraEditors.TextEdit()
        Me.lblProizvodi = New DevExpress.XtraEditors.LabelControl()
        Me.lblRoba = New DevExpress.XtraEditors.LabelControl()
        Me.txtKonto = New DevExpress.XtraEditors.TextEdit()
        Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.lblKonto = New DevExpress.XtraEditors.LabelControl()
        Me.xTP3 = New DevExpress.XtraTab.XtraTabPage()
        Me.LookUpGrad = New DevExpress.XtraEditors.LookUpEdit()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.btnPreuzmiZaglavlje = New DevExpress.XtraEditors.SimpleButton()
        Me.txtFakturaFormula = New DevExpress.XtraEditors.TextEdit()
        Me.ToolTipSuperControlor = New DevExpress.Utils.ToolTipController(Me.components)
        Me.lblFakturaFormula = New DevExpress.XtraEditors.LabelControl()
        Me.txtSud = New DevExpress.XtraEditors.TextEdit()
        Me.lblSUD = New DevExpress.XtraEditors.LabelControl()
        Me.txtPIB = New DevExpress.XtraEditors.TextEdit()
        Me.lblPDV = New DevExpress.XtraEditors.LabelControl()
        Me.txtJIB = New DevExpress.XtraEditors.TextEdit()
        Me.lblJIB = New DevExpress.XtraEditors.LabelControl()
        Me.txtRacun = New DevExpress.XtraEditors.TextEdit()
        Me.lblRacun = New DevExpress.XtraEditors.LabelControl()
        Me.txtBanka = New DevExpress.XtraEditors.TextEdit()
        Me.lblBanka = New DevExpress.XtraEditors.LabelControl()
        Me.txtRTF = New DevExpress.XtraEditors.MemoEdit()
        Me.lblRTF = New DevExpress.XtraEditors.LabelControl()
        Me.lblDirektor = New DevExpress.XtraEditors.LabelControl()
        Me.lblWWW = New DevExpress.XtraEditors.LabelControl()
        Me.txtDirektor = New DevExpress.XtraEditors.TextEdit()
        Me.txtWWW = New DevExpress.XtraEditors.TextEdit()
        Me.lblFax = New DevExpress.XtraEditors.LabelControl()
        Me.lblTelefon = New DevExpress.XtraEditors.LabelControl()
        Me.lblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.txtFax = New DevExpress.XtraEditors.TextEdit()
        Me.txtTelefon = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.lblAdresa = New DevExpress.XtraEditors.LabelControl()
        Me.lblZip = New DevExpress.XtraEditors.LabelControl()
        Me.txtAdresa = New DevExpress.XtraEditors.TextEdit()
        Me.txtZIP = New DevExpress.XtraEditors.TextEdit()
        Me.lblGrad = New DevExpress.XtraEditors.LabelControl()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.xTP4 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtVisinaFooter = New DevExpress.XtraEditors.TextEdit()
        Me.lblVisinaFooter = New DevExpress.XtraEditors.LabelControl()
        Me.txtVisinaHeadera = New DevExpress.XtraEditors.TextEdit()
        Me.lblVisinaHeader = New DevExpress.XtraEditors.LabelControl()
        Me.lblFooterPicture = New DevExpress.XtraEditors.LabelControl()
        Me.imgFooter = New DevExpress.XtraEditors.PictureEdit()
        Me.lblHeaderPicture = New DevExpress.XtraEditors.LabelControl()
        Me.imgHeader = New DevExpress.XtraEditors.PictureEdit()
        Me.xTP5 = New DevExpress.XtraTab.XtraTabPage()
        Me.GCprava = New DevExpress.XtraGrid.GridControl()
        Me.GViewPrava = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSkladiste = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVrstaPrava = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colSUR_VRSTAPRAVA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepItemImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imgCol = New DevExpress.Utils.ImageCollection(Me.components)
        Me.colKorisnik = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblKorisnickaPrava = New DevExpress.XtraEditors.LabelControl()
        Me.xTP6 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAkcijskiKuponi = New DevExpress.XtraEditors.SimpleButton()
        Me.ceSmjenaNaNivouProdavnice = New DevExpress.XtraEditors.CheckEdit()
        Me.cboPromoKonto = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblPromoKonto = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPartnerZaBodove = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPromoPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtPromoPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblPromoPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtVagaZnak = New DevExpress.XtraEditors.TextEdit()
        Me.lblVagaZnak = New DevExpress.XtraEditors.LabelControl()
        Me.lblIznosZaAkcije = New DevExpress.XtraEditors.LabelControl()
        Me.ceIznosZaAkcije = New DevExpress.XtraEditors.CalcEdit()
        Me.lblFooter = New DevExpress.XtraEditors.LabelControl()
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartnerZaBodove = New DevExpress.XtraEditors.TextEdit()
        Me.lblPartnerZaBodove = New DevExpress.XtraEditors.LabelControl()
        Me.ceKuponZaBodove = New DevExpress.XtraEditors.CheckEdit()
        Me.ceKuponZaAkcije = New DevExpress.XtraEditors.CheckEdit()
        Me.lblIznosPologa = New DevExpress.XtraEditors.LabelControl()
        Me.ceIznosPologa = New DevExpress.XtraEditors.CalcEdit()
        Me.cePologSeKoristi = New DevExpress.XtraEditors.CheckEdit()
        Me.txtFooter = New DevExpress.XtraEditors.MemoEdit()
        Me.txtHeader = New DevExpress.XtraEditors.MemoEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.txtObracunNabavkeP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObracunNabavkeR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaloP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkalkPorezProizvodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNazivSkladista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkalkPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUlazniPDVUvoz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUlazniPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSmanjenjeVrijednosti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPovecanjeVrijednosti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosSirovina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProizvUToku.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPDVAvansi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPDVInterni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPDVGotPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPDVNegotPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPDVGotNEPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPDVNegotNEPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceWeb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVlastitiTrosak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTrosarina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBlagajna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaloR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInternaPotrosnjaP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInternaPotrosnjaR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManjkoviP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManjkoviR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtViskoviP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtViskoviR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRealizacijaP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRealizacijaR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNabavnaP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNabavnaR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarzaP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarzaR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTP3.SuspendLayout()
        CType(Me.LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFakturaFormula.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSud.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRacun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBanka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRTF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDirektor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWWW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdresa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTP4.SuspendLayout()
        CType(Me.txtVisinaFooter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVisinaHeadera.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgFooter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTP5.SuspendLayout()
        CType(Me.GCprava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewPrava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepItemImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTP6.SuspendLayout()
        CType(Me.ceSmjenaNaNivouProdavnice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPromoKonto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPromoPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVagaZnak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosZaAkcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartnerZaBodove.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKuponZaBodove.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKuponZaAkcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosPologa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePologSeKoristi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(708, 6)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 0
        '
        'lblTip
        '
        Me.lblTip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTip.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTip.Appearance.Options.UseFont = True
        Me.lblTip.Appearance.Options.UseTextOptions = True
        Me.lblTip.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblTip.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTip.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTip.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTip.Location = New System.Drawing.Point(0, 0)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTip.Size = New System.Drawing.Size(782, 64)
        Me.lblTip.TabIndex = 1
        Me.lblTip.Text = "lblTip"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 70)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(650, 480)
        Me.GControl.TabIndex = 2
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKL_ID, Me.colSKL_NAZIV, Me.colSKL_WEB, Me.colSKH_Naziv, Me.colG_GRADIME, Me.colSKH_OBRJED, Me.colSKH_Tel, Me.colSKH_Fax, Me.colSKH_email, Me.colSKH_Banka, Me.colSKH_Racun, Me.colSKH_JIB, Me.colSKL_Aktivno, Me.colvrsta_skladista})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colSKL_ID
        '
        Me.colSKL_ID.FieldName = "SKL_ID"
        Me.colSKL_ID.Name = "colSKL_ID"
        Me.colSKL_ID.OptionsColumn.AllowEdit = False
        Me.colSKL_ID.OptionsColumn.AllowFocus = False
        Me.colSKL_ID.OptionsColumn.FixedWidth = True
        Me.colSKL_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKL_ID.Visible = True
        Me.colSKL_ID.VisibleIndex = 0
        Me.colSKL_ID.Width = 30
        '
        'colSKL_NAZIV
        '
        Me.colSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.colSKL_NAZIV.Name = "colSKL_NAZIV"
        Me.colSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSKL_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKL_NAZIV.Visible = True
        Me.colSKL_NAZIV.VisibleIndex = 1
        Me.colSKL_NAZIV.Width = 573
        '
        'colSKL_WEB
        '
        Me.colSKL_WEB.Caption = "SKL_WEB"
        Me.colSKL_WEB.FieldName = "SKL_WEB"
        Me.colSKL_WEB.Name = "colSKL_WEB"
        Me.colSKL_WEB.OptionsColumn.AllowEdit = False
        Me.colSKL_WEB.OptionsColumn.AllowFocus = False
        Me.colSKL_WEB.OptionsColumn.FixedWidth = True
        Me.colSKL_WEB.Visible = True
        Me.colSKL_WEB.VisibleIndex = 2
        Me.colSKL_WEB.Width = 45
        '
        'colSKH_Naziv
        '
        Me.colSKH_Naziv.Caption = "SKH_Naziv"
        Me.colSKH_Naziv.FieldName = "SKH_NAZIV"
        Me.colSKH_Naziv.Name = "colSKH_Naziv"
        Me.colSKH_Naziv.OptionsColumn.AllowEdit = False
        Me.colSKH_Naziv.OptionsColumn.AllowFocus = False
        Me.colSKH_Naziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKH_Naziv.Width = 27
        '
        'colG_GRADIME
        '
        Me.colG_GRADIME.Caption = "G_GRADIME"
        Me.colG_GRADIME.FieldName = "G_GRADIME"
        Me.colG_GRADIME.Name = "colG_GRADIME"
        Me.colG_GRADIME.OptionsColumn.AllowEdit = False
        Me.colG_GRADIME.OptionsColumn.AllowFocus = False
        Me.colG_GRADIME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colG_GRADIME.Width = 27
        '
        'colSKH_OBRJED
        '
        Me.colSKH_OBRJED.FieldName = "SKH_OBRJED"
        Me.colSKH_OBRJED.Name = "colSKH_OBRJED"
        Me.colSKH_OBRJED.OptionsColumn.AllowEdit = False
        Me.colSKH_OBRJED.OptionsColumn.AllowFocus = False
        Me.colSKH_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKH_OBRJED.Width = 27
        '
        'colSKH_Tel
        '
        Me.colSKH_Tel.Caption = "SKH_Tel"
        Me.colSKH_Tel.FieldName = "SKH_TEL"
        Me.colSKH_Tel.Name = "colSKH_Tel"
        Me.colSKH_Tel.OptionsColumn.AllowEdit = False
        Me.colSKH_Tel.OptionsColumn.AllowFocus = False
        Me.colSKH_Tel.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKH_Tel.Width = 27
        '
        'colSKH_Fax
        '
        Me.colSKH_Fax.Caption = "SKH_Fax"
        Me.colSKH_Fax.FieldName = "SKH_FAX"
        Me.colSKH_Fax.Name = "colSKH_Fax"
        Me.colSKH_Fax.OptionsColumn.AllowEdit = False
        Me.colSKH_Fax.OptionsColumn.AllowFocus = False
        Me.colSKH_Fax.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKH_Fax.Width = 27
        '
        'colSKH_email
        '
        Me.colSKH_email.Caption = "SKH_email"
        Me.colSKH_email.FieldName = "SKH_EMAIL"
        Me.colSKH_email.Name = "colSKH_email"
        Me.colSKH_email.OptionsColumn.AllowEdit = False
        Me.colSKH_email.OptionsColumn.AllowFocus = False
        Me.colSKH_email.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKH_email.Width = 27
        '
        'colSKH_Banka
        '
        Me.colSKH_Banka.Caption = "SKH_Banka"
        Me.colSKH_Banka.FieldName = "SKH_BANKA"
        Me.colSKH_Banka.Name = "colSKH_Banka"
        Me.colSKH_Banka.OptionsColumn.AllowEdit = False
        Me.colSKH_Banka.OptionsColumn.AllowFocus = False
        Me.colSKH_Banka.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKH_Banka.Width = 27
        '
        'colSKH_Racun
        '
        Me.colSKH_Racun.Caption = "SKH_Racun"
        Me.colSKH_Racun.FieldName = "SKH_RACUN"
        Me.colSKH_Racun.Name = "colSKH_Racun"
        Me.colSKH_Racun.OptionsColumn.AllowEdit = False
        Me.colSKH_Racun.OptionsColumn.AllowFocus = False
        Me.colSKH_Racun.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKH_Racun.Width = 27
        '
        'colSKH_JIB
        '
        Me.colSKH_JIB.Caption = "SKH_JIB"
        Me.colSKH_JIB.FieldName = "SKH_JIB"
        Me.colSKH_JIB.Name = "colSKH_JIB"
        Me.colSKH_JIB.OptionsColumn.AllowEdit = False
        Me.colSKH_JIB.OptionsColumn.AllowFocus = False
        Me.colSKH_JIB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKH_JIB.Width = 27
        '
        'colSKL_Aktivno
        '
        Me.colSKL_Aktivno.AppearanceCell.Options.UseTextOptions = True
        Me.colSKL_Aktivno.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSKL_Aktivno.AppearanceHeader.Options.UseTextOptions = True
        Me.colSKL_Aktivno.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSKL_Aktivno.Caption = "SKL_Aktivno"
        Me.colSKL_Aktivno.FieldName = "SKL_AKTIVNO"
        Me.colSKL_Aktivno.Name = "colSKL_Aktivno"
        Me.colSKL_Aktivno.OptionsColumn.AllowEdit = False
        Me.colSKL_Aktivno.OptionsColumn.AllowFocus = False
        Me.colSKL_Aktivno.OptionsColumn.FixedWidth = True
        Me.colSKL_Aktivno.Width = 60
        '
        'colvrsta_skladista
        '
        Me.colvrsta_skladista.Caption = "vrsta_skladista"
        Me.colvrsta_skladista.FieldName = "SKL_VRSTA_SKLADISTA"
        Me.colvrsta_skladista.Name = "colvrsta_skladista"
        Me.colvrsta_skladista.OptionsColumn.AllowEdit = False
        Me.colvrsta_skladista.OptionsColumn.AllowFocus = False
        Me.colvrsta_skladista.OptionsColumn.ShowInCustomizationForm = False
        Me.colvrsta_skladista.Width = 74
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(749, 68)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 6
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 7
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(676, 364)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 8
        Me.btnNovi.Text = "Novi"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(676, 402)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 9
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(676, 440)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 10
        Me.btnBrisi.Text = "Briši"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(676, 478)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 11
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(676, 518)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 12
        Me.btnIzlaz.Text = "Izlaz"
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(70, 117)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(650, 480)
        Me.xTC.TabIndex = 13
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1, Me.xTP3, Me.xTP4, Me.xTP5, Me.xTP6})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.txtObracunNabavkeP)
        Me.xTP1.Controls.Add(Me.lblObracunNabavke)
        Me.xTP1.Controls.Add(Me.txtObracunNabavkeR)
        Me.xTP1.Controls.Add(Me.txtKaloP)
        Me.xTP1.Controls.Add(Me.lblProizvodi2)
        Me.xTP1.Controls.Add(Me.txtUkalkPorezProizvodi)
        Me.xTP1.Controls.Add(Me.lblIDSkladista)
        Me.xTP1.Controls.Add(Me.lblNazivSkladista)
        Me.xTP1.Controls.Add(Me.txtNazivSkladista)
        Me.xTP1.Controls.Add(Me.txtKontoP)
        Me.xTP1.Controls.Add(Me.lblPDVOpis)
        Me.xTP1.Controls.Add(Me.lblUkalkPorez)
        Me.xTP1.Controls.Add(Me.txtUkalkPorez)
        Me.xTP1.Controls.Add(Me.lblUlazniPDVUvoz)
        Me.xTP1.Controls.Add(Me.txtUlazniPDVUvoz)
        Me.xTP1.Controls.Add(Me.lblUlazniPDV)
        Me.xTP1.Controls.Add(Me.txtUlazniPDV)
        Me.xTP1.Controls.Add(Me.lblSmanjenjeVrijednosti)
        Me.xTP1.Controls.Add(Me.txtSmanjenjeVrijednosti)
        Me.xTP1.Controls.Add(Me.lblPovecanjeVrijednosti)
        Me.xTP1.Controls.Add(Me.txtPovecanjeVrijednosti)
        Me.xTP1.Controls.Add(Me.lblTrosSirovina)
        Me.xTP1.Controls.Add(Me.txtTrosSirovina)
        Me.xTP1.Controls.Add(Me.lblProizvUToku)
        Me.xTP1.Controls.Add(Me.txtProizvUToku)
        Me.xTP1.Controls.Add(Me.lblKontaProizvodnje)
        Me.xTP1.Controls.Add(Me.lblPDVAvansi)
        Me.xTP1.Controls.Add(Me.txtPDVAvansi)
        Me.xTP1.Controls.Add(Me.lblPDVInterni)
        Me.xTP1.Controls.Add(Me.txtPDVInterni)
        Me.xTP1.Controls.Add(Me.lblPDVDAPDV)
        Me.xTP1.Controls.Add(Me.txtPDVGotPDV)
        Me.xTP1.Controls.Add(Me.txtPDVNegotPDV)
        Me.xTP1.Controls.Add(Me.lblPDVNEPDV)
        Me.xTP1.Controls.Add(Me.txtPDVGotNEPDV)
        Me.xTP1.Controls.Add(Me.txtPDVNegotNEPDV)
        Me.xTP1.Controls.Add(Me.lblPDVGotovinski)
        Me.xTP1.Controls.Add(Me.lblPDVNegotovinski)
        Me.xTP1.Controls.Add(Me.ceWeb)
        Me.xTP1.Controls.Add(Me.lblVlastitiTrosak)
        Me.xTP1.Controls.Add(Me.txtVlastitiTrosak)
        Me.xTP1.Controls.Add(Me.lblTrosarina)
        Me.xTP1.Controls.Add(Me.txtTrosarina)
        Me.xTP1.Controls.Add(Me.lblBlagajna)
        Me.xTP1.Controls.Add(Me.txtBlagajna)
        Me.xTP1.Controls.Add(Me.lblKalo)
        Me.xTP1.Controls.Add(Me.txtKaloR)
        Me.xTP1.Controls.Add(Me.lblInternaPotrosnja)
        Me.xTP1.Controls.Add(Me.txtInternaPotrosnjaP)
        Me.xTP1.Controls.Add(Me.txtInternaPotrosnjaR)
        Me.xTP1.Controls.Add(Me.lblManjkovi)
        Me.xTP1.Controls.Add(Me.txtManjkoviP)
        Me.xTP1.Controls.Add(Me.txtManjkoviR)
        Me.xTP1.Controls.Add(Me.lblViskovi)
        Me.xTP1.Controls.Add(Me.txtViskoviP)
        Me.xTP1.Controls.Add(Me.txtViskoviR)
        Me.xTP1.Controls.Add(Me.lblRealizacija)
        Me.xTP1.Controls.Add(Me.txtRealizacijaP)
        Me.xTP1.Controls.Add(Me.txtRealizacijaR)
        Me.xTP1.Controls.Add(Me.lblNabavna)
        Me.xTP1.Controls.Add(Me.txtNabavnaP)
        Me.xTP1.Controls.Add(Me.txtNabavnaR)
        Me.xTP1.Controls.Add(Me.lblMarza)
        Me.xTP1.Controls.Add(Me.txtMarzaP)
        Me.xTP1.Controls.Add(Me.txtMarzaR)
        Me.xTP1.Controls.Add(Me.lblProizvodi)
        Me.xTP1.Controls.Add(Me.lblRoba)
        Me.xTP1.Controls.Add(Me.txtKonto)
        Me.xTP1.Controls.Add(Me.ceAktivno)
        Me.xTP1.Controls.Add(Me.lblKonto)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(648, 455)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'txtObracunNabavkeP
        '
        Me.txtObracunNabavkeP.EditValue = ""
        Me.txtObracunNabavkeP.EnterMoveNextControl = True
        Me.txtObracunNabavkeP.Location = New System.Drawing.Point(205, 268)
        Me.txtObracunNabavkeP.Name = "txtObracunNabavkeP"
        Me.txtObracunNabavkeP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObracunNabavkeP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObracunNabavkeP.Properties.MaxLength = 10
        Me.txtObracunNabavkeP.Size = New System.Drawing.Size(76, 20)
        Me.txtObracunNabavkeP.TabIndex = 34
        Me.txtObracunNabavkeP.Tag = "42"
        Me.txtObracunNabavkeP.ToolTipController = Me.ToolTipController1
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AllowHtmlText = True
        Me.ToolTipController1.AutoPopDelay = 7000
        Me.ToolTipController1.InitialDelay = 300
        Me.ToolTipController1.Rounded = True
        '
        'lblObracunNabavke
        '
        Me.lblObracunNabavke.Location = New System.Drawing.Point(6, 271)
        Me.lblObracunNabavke.Name = "lblObracunNabavke"
        Me.lblObracunNabavke.Size = New System.Drawing.Size(93, 13)
        Me.lblObracunNabavke.TabIndex = 32
        Me.lblObracunNabavke.Text = "lblObracunNabavke"
        '
        'txtObracunNabavkeR
        '
        Me.txtObracunNabavkeR.EditValue = ""
        Me.txtObracunNabavkeR.EnterMoveNextControl = True
        Me.txtObracunNabavkeR.Location = New System.Drawing.Point(123, 268)
        Me.txtObracunNabavkeR.Name = "txtObracunNabavkeR"
        Me.txtObracunNabavkeR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObracunNabavkeR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObracunNabavkeR.Properties.MaxLength = 10
        Me.txtObracunNabavkeR.Size = New System.Drawing.Size(76, 20)
        Me.txtObracunNabavkeR.TabIndex = 33
        Me.txtObracunNabavkeR.Tag = "42"
        Me.txtObracunNabavkeR.ToolTipController = Me.ToolTipController1
        '
        'txtKaloP
        '
        Me.txtKaloP.EditValue = ""
        Me.txtKaloP.EnterMoveNextControl = True
        Me.txtKaloP.Location = New System.Drawing.Point(205, 242)
        Me.txtKaloP.Name = "txtKaloP"
        Me.txtKaloP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKaloP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKaloP.Properties.MaxLength = 10
        Me.txtKaloP.Size = New System.Drawing.Size(76, 20)
        Me.txtKaloP.TabIndex = 31
        Me.txtKaloP.Tag = "98"
        Me.txtKaloP.ToolTipController = Me.ToolTipController1
        '
        'lblProizvodi2
        '
        Me.lblProizvodi2.Location = New System.Drawing.Point(543, 89)
        Me.lblProizvodi2.Name = "lblProizvodi2"
        Me.lblProizvodi2.Size = New System.Drawing.Size(59, 13)
        Me.lblProizvodi2.TabIndex = 76
        Me.lblProizvodi2.Text = "lblProizvodi2"
        '
        'txtUkalkPorezProizvodi
        '
        Me.txtUkalkPorezProizvodi.EditValue = ""
        Me.txtUkalkPorezProizvodi.EnterMoveNextControl = True
        Me.txtUkalkPorezProizvodi.Location = New System.Drawing.Point(543, 108)
        Me.txtUkalkPorezProizvodi.Name = "txtUkalkPorezProizvodi"
        Me.txtUkalkPorezProizvodi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtUkalkPorezProizvodi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtUkalkPorezProizvodi.Properties.MaxLength = 10
        Me.txtUkalkPorezProizvodi.Size = New System.Drawing.Size(76, 20)
        Me.txtUkalkPorezProizvodi.TabIndex = 50
        Me.txtUkalkPorezProizvodi.Tag = "98"
        Me.txtUkalkPorezProizvodi.ToolTipController = Me.ToolTipController1
        '
        'lblIDSkladista
        '
        Me.lblIDSkladista.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIDSkladista.Appearance.Options.UseFont = True
        Me.lblIDSkladista.Location = New System.Drawing.Point(543, 17)
        Me.lblIDSkladista.Name = "lblIDSkladista"
        Me.lblIDSkladista.Size = New System.Drawing.Size(78, 13)
        Me.lblIDSkladista.TabIndex = 74
        Me.lblIDSkladista.Text = "lblIDSkladista"
        '
        'lblNazivSkladista
        '
        Me.lblNazivSkladista.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazivSkladista.Appearance.Options.UseFont = True
        Me.lblNazivSkladista.Location = New System.Drawing.Point(6, 17)
        Me.lblNazivSkladista.Name = "lblNazivSkladista"
        Me.lblNazivSkladista.Size = New System.Drawing.Size(95, 13)
        Me.lblNazivSkladista.TabIndex = 0
        Me.lblNazivSkladista.Text = "lblNazivSkladista"
        '
        'txtNazivSkladista
        '
        Me.txtNazivSkladista.EditValue = ""
        Me.txtNazivSkladista.EnterMoveNextControl = True
        Me.txtNazivSkladista.Location = New System.Drawing.Point(123, 14)
        Me.txtNazivSkladista.Name = "txtNazivSkladista"
        Me.txtNazivSkladista.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNazivSkladista.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNazivSkladista.Properties.MaxLength = 50
        Me.txtNazivSkladista.Size = New System.Drawing.Size(414, 20)
        Me.txtNazivSkladista.TabIndex = 0
        Me.txtNazivSkladista.Tag = "99"
        Me.txtNazivSkladista.ToolTipController = Me.ToolTipController1
        '
        'txtKontoP
        '
        Me.txtKontoP.EditValue = ""
        Me.txtKontoP.EnterMoveNextControl = True
        Me.txtKontoP.Location = New System.Drawing.Point(205, 60)
        Me.txtKontoP.Name = "txtKontoP"
        Me.txtKontoP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoP.Properties.MaxLength = 10
        Me.txtKontoP.Size = New System.Drawing.Size(76, 20)
        Me.txtKontoP.TabIndex = 2
        Me.txtKontoP.Tag = "98"
        Me.txtKontoP.ToolTipController = Me.ToolTipController1
        '
        'lblPDVOpis
        '
        Me.lblPDVOpis.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPDVOpis.Appearance.Options.UseFont = True
        Me.lblPDVOpis.Location = New System.Drawing.Point(344, 39)
        Me.lblPDVOpis.Name = "lblPDVOpis"
        Me.lblPDVOpis.Size = New System.Drawing.Size(59, 13)
        Me.lblPDVOpis.TabIndex = 43
        Me.lblPDVOpis.Text = "lblPDVOpis"
        '
        'lblUkalkPorez
        '
        Me.lblUkalkPorez.Location = New System.Drawing.Point(344, 110)
        Me.lblUkalkPorez.Name = "lblUkalkPorez"
        Me.lblUkalkPorez.Size = New System.Drawing.Size(62, 13)
        Me.lblUkalkPorez.TabIndex = 48
        Me.lblUkalkPorez.Text = "lblUkalkPorez"
        '
        'txtUkalkPorez
        '
        Me.txtUkalkPorez.EditValue = ""
        Me.txtUkalkPorez.EnterMoveNextControl = True
        Me.txtUkalkPorez.Location = New System.Drawing.Point(461, 107)
        Me.txtUkalkPorez.Name = "txtUkalkPorez"
        Me.txtUkalkPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtUkalkPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtUkalkPorez.Properties.MaxLength = 10
        Me.txtUkalkPorez.Size = New System.Drawing.Size(76, 20)
        Me.txtUkalkPorez.TabIndex = 49
        Me.txtUkalkPorez.Tag = "98"
        Me.txtUkalkPorez.ToolTipController = Me.ToolTipController1
        '
        'lblUlazniPDVUvoz
        '
        Me.lblUlazniPDVUvoz.Location = New System.Drawing.Point(344, 84)
        Me.lblUlazniPDVUvoz.Name = "lblUlazniPDVUvoz"
        Me.lblUlazniPDVUvoz.Size = New System.Drawing.Size(81, 13)
        Me.lblUlazniPDVUvoz.TabIndex = 46
        Me.lblUlazniPDVUvoz.Text = "lblUlazniPDVUvoz"
        '
        'txtUlazniPDVUvoz
        '
        Me.txtUlazniPDVUvoz.EditValue = ""
        Me.txtUlazniPDVUvoz.EnterMoveNextControl = True
        Me.txtUlazniPDVUvoz.Location = New System.Drawing.Point(461, 81)
        Me.txtUlazniPDVUvoz.Name = "txtUlazniPDVUvoz"
        Me.txtUlazniPDVUvoz.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtUlazniPDVUvoz.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtUlazniPDVUvoz.Properties.MaxLength = 10
        Me.txtUlazniPDVUvoz.Size = New System.Drawing.Size(76, 20)
        Me.txtUlazniPDVUvoz.TabIndex = 47
        Me.txtUlazniPDVUvoz.Tag = "98"
        Me.txtUlazniPDVUvoz.ToolTipController = Me.ToolTipController1
        '
        'lblUlazniPDV
        '
        Me.lblUlazniPDV.Location = New System.Drawing.Point(344, 58)
        Me.lblUlazniPDV.Name = "lblUlazniPDV"
        Me.lblUlazniPDV.Size = New System.Drawing.Size(57, 13)
        Me.lblUlazniPDV.TabIndex = 44
        Me.lblUlazniPDV.Text = "lblUlazniPDV"
        '
        'txtUlazniPDV
        '
        Me.txtUlazniPDV.EditValue = ""
        Me.txtUlazniPDV.EnterMoveNextControl = True
        Me.txtUlazniPDV.Location = New System.Drawing.Point(461, 55)
        Me.txtUlazniPDV.Name = "txtUlazniPDV"
        Me.txtUlazniPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtUlazniPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtUlazniPDV.Properties.MaxLength = 10
        Me.txtUlazniPDV.Size = New System.Drawing.Size(76, 20)
        Me.txtUlazniPDV.TabIndex = 45
        Me.txtUlazniPDV.Tag = "98"
        Me.txtUlazniPDV.ToolTipController = Me.ToolTipController1
        '
        'lblSmanjenjeVrijednosti
        '
        Me.lblSmanjenjeVrijednosti.Location = New System.Drawing.Point(344, 375)
        Me.lblSmanjenjeVrijednosti.Name = "lblSmanjenjeVrijednosti"
        Me.lblSmanjenjeVrijednosti.Size = New System.Drawing.Size(110, 13)
        Me.lblSmanjenjeVrijednosti.TabIndex = 71
        Me.lblSmanjenjeVrijednosti.Text = "lblSmanjenjeVrijednosti"
        Me.lblSmanjenjeVrijednosti.Visible = False
        '
        'txtSmanjenjeVrijednosti
        '
        Me.txtSmanjenjeVrijednosti.EditValue = ""
        Me.txtSmanjenjeVrijednosti.EnterMoveNextControl = True
        Me.txtSmanjenjeVrijednosti.Location = New System.Drawing.Point(461, 372)
        Me.txtSmanjenjeVrijednosti.Name = "txtSmanjenjeVrijednosti"
        Me.txtSmanjenjeVrijednosti.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSmanjenjeVrijednosti.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSmanjenjeVrijednosti.Properties.MaxLength = 10
        Me.txtSmanjenjeVrijednosti.Size = New System.Drawing.Size(76, 20)
        Me.txtSmanjenjeVrijednosti.TabIndex = 72
        Me.txtSmanjenjeVrijednosti.Tag = "100"
        Me.txtSmanjenjeVrijednosti.ToolTipController = Me.ToolTipController1
        Me.txtSmanjenjeVrijednosti.Visible = False
        '
        'lblPovecanjeVrijednosti
        '
        Me.lblPovecanjeVrijednosti.Location = New System.Drawing.Point(344, 349)
        Me.lblPovecanjeVrijednosti.Name = "lblPovecanjeVrijednosti"
        Me.lblPovecanjeVrijednosti.Size = New System.Drawing.Size(110, 13)
        Me.lblPovecanjeVrijednosti.TabIndex = 67
        Me.lblPovecanjeVrijednosti.Text = "lblPovecanjeVrijednosti"
        Me.lblPovecanjeVrijednosti.Visible = False
        '
        'txtPovecanjeVrijednosti
        '
        Me.txtPovecanjeVrijednosti.EditValue = ""
        Me.txtPovecanjeVrijednosti.EnterMoveNextControl = True
        Me.txtPovecanjeVrijednosti.Location = New System.Drawing.Point(461, 346)
        Me.txtPovecanjeVrijednosti.Name = "txtPovecanjeVrijednosti"
        Me.txtPovecanjeVrijednosti.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPovecanjeVrijednosti.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPovecanjeVrijednosti.Properties.MaxLength = 10
        Me.txtPovecanjeVrijednosti.Size = New System.Drawing.Size(76, 20)
        Me.txtPovecanjeVrijednosti.TabIndex = 68
        Me.txtPovecanjeVrijednosti.Tag = "100"
        Me.txtPovecanjeVrijednosti.ToolTipController = Me.ToolTipController1
        Me.txtPovecanjeVrijednosti.Visible = False
        '
        'lblTrosSirovina
        '
        Me.lblTrosSirovina.Location = New System.Drawing.Point(344, 323)
        Me.lblTrosSirovina.Name = "lblTrosSirovina"
        Me.lblTrosSirovina.Size = New System.Drawing.Size(69, 13)
        Me.lblTrosSirovina.TabIndex = 65
        Me.lblTrosSirovina.Text = "lblTrosSirovina"
        Me.lblTrosSirovina.Visible = False
        '
        'txtTrosSirovina
        '
        Me.txtTrosSirovina.EditValue = ""
        Me.txtTrosSirovina.EnterMoveNextControl = True
        Me.txtTrosSirovina.Location = New System.Drawing.Point(461, 320)
        Me.txtTrosSirovina.Name = "txtTrosSirovina"
        Me.txtTrosSirovina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosSirovina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosSirovina.Properties.MaxLength = 10
        Me.txtTrosSirovina.Size = New System.Drawing.Size(76, 20)
        Me.txtTrosSirovina.TabIndex = 66
        Me.txtTrosSirovina.Tag = "100"
        Me.txtTrosSirovina.ToolTipController = Me.ToolTipController1
        Me.txtTrosSirovina.Visible = False
        '
        'lblProizvUToku
        '
        Me.lblProizvUToku.Location = New System.Drawing.Point(344, 297)
        Me.lblProizvUToku.Name = "lblProizvUToku"
        Me.lblProizvUToku.Size = New System.Drawing.Size(69, 13)
        Me.lblProizvUToku.TabIndex = 63
        Me.lblProizvUToku.Text = "lblProizvUToku"
        Me.lblProizvUToku.Visible = False
        '
        'txtProizvUToku
        '
        Me.txtProizvUToku.EditValue = ""
        Me.txtProizvUToku.EnterMoveNextControl = True
        Me.txtProizvUToku.Location = New System.Drawing.Point(461, 294)
        Me.txtProizvUToku.Name = "txtProizvUToku"
        Me.txtProizvUToku.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtProizvUToku.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtProizvUToku.Properties.MaxLength = 10
        Me.txtProizvUToku.Size = New System.Drawing.Size(76, 20)
        Me.txtProizvUToku.TabIndex = 64
        Me.txtProizvUToku.Tag = "100"
        Me.txtProizvUToku.ToolTipController = Me.ToolTipController1
        Me.txtProizvUToku.Visible = False
        '
        'lblKontaProizvodnje
        '
        Me.lblKontaProizvodnje.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontaProizvodnje.Appearance.Options.UseFont = True
        Me.lblKontaProizvodnje.Location = New System.Drawing.Point(344, 271)
        Me.lblKontaProizvodnje.Name = "lblKontaProizvodnje"
        Me.lblKontaProizvodnje.Size = New System.Drawing.Size(113, 13)
        Me.lblKontaProizvodnje.TabIndex = 62
        Me.lblKontaProizvodnje.Text = "lblKontaProizvodnje"
        Me.lblKontaProizvodnje.Visible = False
        '
        'lblPDVAvansi
        '
        Me.lblPDVAvansi.Location = New System.Drawing.Point(344, 239)
        Me.lblPDVAvansi.Name = "lblPDVAvansi"
        Me.lblPDVAvansi.Size = New System.Drawing.Size(61, 13)
        Me.lblPDVAvansi.TabIndex = 60
        Me.lblPDVAvansi.Text = "lblPDVAvansi"
        '
        'txtPDVAvansi
        '
        Me.txtPDVAvansi.EditValue = ""
        Me.txtPDVAvansi.EnterMoveNextControl = True
        Me.txtPDVAvansi.Location = New System.Drawing.Point(461, 236)
        Me.txtPDVAvansi.Name = "txtPDVAvansi"
        Me.txtPDVAvansi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPDVAvansi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPDVAvansi.Properties.MaxLength = 10
        Me.txtPDVAvansi.Size = New System.Drawing.Size(76, 20)
        Me.txtPDVAvansi.TabIndex = 61
        Me.txtPDVAvansi.Tag = "98"
        Me.txtPDVAvansi.ToolTipController = Me.ToolTipController1
        '
        'lblPDVInterni
        '
        Me.lblPDVInterni.Location = New System.Drawing.Point(344, 213)
        Me.lblPDVInterni.Name = "lblPDVInterni"
        Me.lblPDVInterni.Size = New System.Drawing.Size(61, 13)
        Me.lblPDVInterni.TabIndex = 58
        Me.lblPDVInterni.Text = "lblPDVInterni"
        '
        'txtPDVInterni
        '
        Me.txtPDVInterni.EditValue = ""
        Me.txtPDVInterni.EnterMoveNextControl = True
        Me.txtPDVInterni.Location = New System.Drawing.Point(461, 210)
        Me.txtPDVInterni.Name = "txtPDVInterni"
        Me.txtPDVInterni.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPDVInterni.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPDVInterni.Properties.MaxLength = 10
        Me.txtPDVInterni.Size = New System.Drawing.Size(76, 20)
        Me.txtPDVInterni.TabIndex = 59
        Me.txtPDVInterni.Tag = "98"
        Me.txtPDVInterni.ToolTipController = Me.ToolTipController1
        '
        'lblPDVDAPDV
        '
        Me.lblPDVDAPDV.Location = New System.Drawing.Point(344, 161)
        Me.lblPDVDAPDV.Name = "lblPDVDAPDV"
        Me.lblPDVDAPDV.Size = New System.Drawing.Size(62, 13)
        Me.lblPDVDAPDV.TabIndex = 52
        Me.lblPDVDAPDV.Text = "lblPDVDAPDV"
        '
        'txtPDVGotPDV
        '
        Me.txtPDVGotPDV.EditValue = ""
        Me.txtPDVGotPDV.EnterMoveNextControl = True
        Me.txtPDVGotPDV.Location = New System.Drawing.Point(543, 158)
        Me.txtPDVGotPDV.Name = "txtPDVGotPDV"
        Me.txtPDVGotPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPDVGotPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPDVGotPDV.Properties.MaxLength = 10
        Me.txtPDVGotPDV.Size = New System.Drawing.Size(76, 20)
        Me.txtPDVGotPDV.TabIndex = 54
        Me.txtPDVGotPDV.Tag = "98"
        Me.txtPDVGotPDV.ToolTipController = Me.ToolTipController1
        '
        'txtPDVNegotPDV
        '
        Me.txtPDVNegotPDV.EditValue = ""
        Me.txtPDVNegotPDV.EnterMoveNextControl = True
        Me.txtPDVNegotPDV.Location = New System.Drawing.Point(461, 158)
        Me.txtPDVNegotPDV.Name = "txtPDVNegotPDV"
        Me.txtPDVNegotPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPDVNegotPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPDVNegotPDV.Properties.MaxLength = 10
        Me.txtPDVNegotPDV.Size = New System.Drawing.Size(76, 20)
        Me.txtPDVNegotPDV.TabIndex = 53
        Me.txtPDVNegotPDV.Tag = "98"
        Me.txtPDVNegotPDV.ToolTipController = Me.ToolTipController1
        '
        'lblPDVNEPDV
        '
        Me.lblPDVNEPDV.Location = New System.Drawing.Point(344, 187)
        Me.lblPDVNEPDV.Name = "lblPDVNEPDV"
        Me.lblPDVNEPDV.Size = New System.Drawing.Size(61, 13)
        Me.lblPDVNEPDV.TabIndex = 55
        Me.lblPDVNEPDV.Text = "lblPDVNEPDV"
        '
        'txtPDVGotNEPDV
        '
        Me.txtPDVGotNEPDV.EditValue = ""
        Me.txtPDVGotNEPDV.EnterMoveNextControl = True
        Me.txtPDVGotNEPDV.Location = New System.Drawing.Point(543, 184)
        Me.txtPDVGotNEPDV.Name = "txtPDVGotNEPDV"
        Me.txtPDVGotNEPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPDVGotNEPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPDVGotNEPDV.Properties.MaxLength = 10
        Me.txtPDVGotNEPDV.Size = New System.Drawing.Size(76, 20)
        Me.txtPDVGotNEPDV.TabIndex = 57
        Me.txtPDVGotNEPDV.Tag = "98"
        Me.txtPDVGotNEPDV.ToolTipController = Me.ToolTipController1
        '
        'txtPDVNegotNEPDV
        '
        Me.txtPDVNegotNEPDV.EditValue = ""
        Me.txtPDVNegotNEPDV.EnterMoveNextControl = True
        Me.txtPDVNegotNEPDV.Location = New System.Drawing.Point(461, 184)
        Me.txtPDVNegotNEPDV.Name = "txtPDVNegotNEPDV"
        Me.txtPDVNegotNEPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPDVNegotNEPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPDVNegotNEPDV.Properties.MaxLength = 10
        Me.txtPDVNegotNEPDV.Size = New System.Drawing.Size(76, 20)
        Me.txtPDVNegotNEPDV.TabIndex = 56
        Me.txtPDVNegotNEPDV.Tag = "98"
        Me.txtPDVNegotNEPDV.ToolTipController = Me.ToolTipController1
        '
        'lblPDVGotovinski
        '
        Me.lblPDVGotovinski.Location = New System.Drawing.Point(543, 139)
        Me.lblPDVGotovinski.Name = "lblPDVGotovinski"
        Me.lblPDVGotovinski.Size = New System.Drawing.Size(78, 13)
        Me.lblPDVGotovinski.TabIndex = 51
        Me.lblPDVGotovinski.Text = "lblPDVGotovinski"
        '
        'lblPDVNegotovinski
        '
        Me.lblPDVNegotovinski.Location = New System.Drawing.Point(461, 139)
        Me.lblPDVNegotovinski.Name = "lblPDVNegotovinski"
        Me.lblPDVNegotovinski.Size = New System.Drawing.Size(90, 13)
        Me.lblPDVNegotovinski.TabIndex = 50
        Me.lblPDVNegotovinski.Text = "lblPDVNegotovinski"
        '
        'ceWeb
        '
        Me.ceWeb.EnterMoveNextControl = True
        Me.ceWeb.Location = New System.Drawing.Point(178, 372)
        Me.ceWeb.Name = "ceWeb"
        Me.ceWeb.Properties.Caption = "ceWeb"
        Me.ceWeb.Size = New System.Drawing.Size(140, 20)
        Me.ceWeb.TabIndex = 42
        '
        'lblVlastitiTrosak
        '
        Me.lblVlastitiTrosak.Location = New System.Drawing.Point(6, 349)
        Me.lblVlastitiTrosak.Name = "lblVlastitiTrosak"
        Me.lblVlastitiTrosak.Size = New System.Drawing.Size(73, 13)
        Me.lblVlastitiTrosak.TabIndex = 39
        Me.lblVlastitiTrosak.Text = "lblVlastitiTrosak"
        '
        'txtVlastitiTrosak
        '
        Me.txtVlastitiTrosak.EditValue = ""
        Me.txtVlastitiTrosak.EnterMoveNextControl = True
        Me.txtVlastitiTrosak.Location = New System.Drawing.Point(123, 346)
        Me.txtVlastitiTrosak.Name = "txtVlastitiTrosak"
        Me.txtVlastitiTrosak.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVlastitiTrosak.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVlastitiTrosak.Properties.MaxLength = 10
        Me.txtVlastitiTrosak.Size = New System.Drawing.Size(76, 20)
        Me.txtVlastitiTrosak.TabIndex = 40
        Me.txtVlastitiTrosak.Tag = "98"
        Me.txtVlastitiTrosak.ToolTipController = Me.ToolTipController1
        '
        'lblTrosarina
        '
        Me.lblTrosarina.Location = New System.Drawing.Point(6, 323)
        Me.lblTrosarina.Name = "lblTrosarina"
        Me.lblTrosarina.Size = New System.Drawing.Size(55, 13)
        Me.lblTrosarina.TabIndex = 37
        Me.lblTrosarina.Text = "lblTrosarina"
        '
        'txtTrosarina
        '
        Me.txtTrosarina.EditValue = ""
        Me.txtTrosarina.EnterMoveNextControl = True
        Me.txtTrosarina.Location = New System.Drawing.Point(123, 320)
        Me.txtTrosarina.Name = "txtTrosarina"
        Me.txtTrosarina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosarina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosarina.Properties.MaxLength = 10
        Me.txtTrosarina.Size = New System.Drawing.Size(76, 20)
        Me.txtTrosarina.TabIndex = 38
        Me.txtTrosarina.Tag = "98"
        Me.txtTrosarina.ToolTipController = Me.ToolTipController1
        '
        'lblBlagajna
        '
        Me.lblBlagajna.Location = New System.Drawing.Point(6, 297)
        Me.lblBlagajna.Name = "lblBlagajna"
        Me.lblBlagajna.Size = New System.Drawing.Size(51, 13)
        Me.lblBlagajna.TabIndex = 35
        Me.lblBlagajna.Text = "lblBlagajna"
        '
        'txtBlagajna
        '
        Me.txtBlagajna.EditValue = ""
        Me.txtBlagajna.EnterMoveNextControl = True
        Me.txtBlagajna.Location = New System.Drawing.Point(123, 294)
        Me.txtBlagajna.Name = "txtBlagajna"
        Me.txtBlagajna.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBlagajna.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBlagajna.Properties.MaxLength = 10
        Me.txtBlagajna.Size = New System.Drawing.Size(76, 20)
        Me.txtBlagajna.TabIndex = 36
        Me.txtBlagajna.Tag = "98"
        Me.txtBlagajna.ToolTipController = Me.ToolTipController1
        '
        'lblKalo
        '
        Me.lblKalo.Location = New System.Drawing.Point(6, 245)
        Me.lblKalo.Name = "lblKalo"
        Me.lblKalo.Size = New System.Drawing.Size(30, 13)
        Me.lblKalo.TabIndex = 29
        Me.lblKalo.Text = "lblKalo"
        '
        'txtKaloR
        '
        Me.txtKaloR.EditValue = ""
        Me.txtKaloR.EnterMoveNextControl = True
        Me.txtKaloR.Location = New System.Drawing.Point(123, 242)
        Me.txtKaloR.Name = "txtKaloR"
        Me.txtKaloR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKaloR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKaloR.Properties.MaxLength = 10
        Me.txtKaloR.Size = New System.Drawing.Size(76, 20)
        Me.txtKaloR.TabIndex = 30
        Me.txtKaloR.Tag = "98"
        Me.txtKaloR.ToolTipController = Me.ToolTipController1
        '
        'lblInternaPotrosnja
        '
        Me.lblInternaPotrosnja.Location = New System.Drawing.Point(6, 219)
        Me.lblInternaPotrosnja.Name = "lblInternaPotrosnja"
        Me.lblInternaPotrosnja.Size = New System.Drawing.Size(92, 13)
        Me.lblInternaPotrosnja.TabIndex = 25
        Me.lblInternaPotrosnja.Text = "lblInternaPotrosnja"
        '
        'txtInternaPotrosnjaP
        '
        Me.txtInternaPotrosnjaP.EditValue = ""
        Me.txtInternaPotrosnjaP.EnterMoveNextControl = True
        Me.txtInternaPotrosnjaP.Location = New System.Drawing.Point(205, 216)
        Me.txtInternaPotrosnjaP.Name = "txtInternaPotrosnjaP"
        Me.txtInternaPotrosnjaP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtInternaPotrosnjaP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtInternaPotrosnjaP.Properties.MaxLength = 10
        Me.txtInternaPotrosnjaP.Size = New System.Drawing.Size(76, 20)
        Me.txtInternaPotrosnjaP.TabIndex = 27
        Me.txtInternaPotrosnjaP.Tag = "98"
        Me.txtInternaPotrosnjaP.ToolTipController = Me.ToolTipController1
        '
        'txtInternaPotrosnjaR
        '
        Me.txtInternaPotrosnjaR.EditValue = ""
        Me.txtInternaPotrosnjaR.EnterMoveNextControl = True
        Me.txtInternaPotrosnjaR.Location = New System.Drawing.Point(123, 216)
        Me.txtInternaPotrosnjaR.Name = "txtInternaPotrosnjaR"
        Me.txtInternaPotrosnjaR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtInternaPotrosnjaR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtInternaPotrosnjaR.Properties.MaxLength = 10
        Me.txtInternaPotrosnjaR.Size = New System.Drawing.Size(76, 20)
        Me.txtInternaPotrosnjaR.TabIndex = 26
        Me.txtInternaPotrosnjaR.Tag = "98"
        Me.txtInternaPotrosnjaR.ToolTipController = Me.ToolTipController1
        '
        'lblManjkovi
        '
        Me.lblManjkovi.Location = New System.Drawing.Point(6, 193)
        Me.lblManjkovi.Name = "lblManjkovi"
        Me.lblManjkovi.Size = New System.Drawing.Size(52, 13)
        Me.lblManjkovi.TabIndex = 21
        Me.lblManjkovi.Text = "lblManjkovi"
        '
        'txtManjkoviP
        '
        Me.txtManjkoviP.EditValue = ""
        Me.txtManjkoviP.EnterMoveNextControl = True
        Me.txtManjkoviP.Location = New System.Drawing.Point(205, 190)
        Me.txtManjkoviP.Name = "txtManjkoviP"
        Me.txtManjkoviP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtManjkoviP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtManjkoviP.Properties.MaxLength = 10
        Me.txtManjkoviP.Size = New System.Drawing.Size(76, 20)
        Me.txtManjkoviP.TabIndex = 23
        Me.txtManjkoviP.Tag = "98"
        Me.txtManjkoviP.ToolTipController = Me.ToolTipController1
        '
        'txtManjkoviR
        '
        Me.txtManjkoviR.EditValue = ""
        Me.txtManjkoviR.EnterMoveNextControl = True
        Me.txtManjkoviR.Location = New System.Drawing.Point(123, 190)
        Me.txtManjkoviR.Name = "txtManjkoviR"
        Me.txtManjkoviR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtManjkoviR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtManjkoviR.Properties.MaxLength = 10
        Me.txtManjkoviR.Size = New System.Drawing.Size(76, 20)
        Me.txtManjkoviR.TabIndex = 22
        Me.txtManjkoviR.Tag = "98"
        Me.txtManjkoviR.ToolTipController = Me.ToolTipController1
        '
        'lblViskovi
        '
        Me.lblViskovi.Location = New System.Drawing.Point(6, 167)
        Me.lblViskovi.Name = "lblViskovi"
        Me.lblViskovi.Size = New System.Drawing.Size(42, 13)
        Me.lblViskovi.TabIndex = 17
        Me.lblViskovi.Text = "lblViskovi"
        '
        'txtViskoviP
        '
        Me.txtViskoviP.EditValue = ""
        Me.txtViskoviP.EnterMoveNextControl = True
        Me.txtViskoviP.Location = New System.Drawing.Point(205, 164)
        Me.txtViskoviP.Name = "txtViskoviP"
        Me.txtViskoviP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtViskoviP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtViskoviP.Properties.MaxLength = 10
        Me.txtViskoviP.Size = New System.Drawing.Size(76, 20)
        Me.txtViskoviP.TabIndex = 19
        Me.txtViskoviP.Tag = "98"
        Me.txtViskoviP.ToolTipController = Me.ToolTipController1
        '
        'txtViskoviR
        '
        Me.txtViskoviR.EditValue = ""
        Me.txtViskoviR.EnterMoveNextControl = True
        Me.txtViskoviR.Location = New System.Drawing.Point(123, 164)
        Me.txtViskoviR.Name = "txtViskoviR"
        Me.txtViskoviR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtViskoviR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtViskoviR.Properties.MaxLength = 10
        Me.txtViskoviR.Size = New System.Drawing.Size(76, 20)
        Me.txtViskoviR.TabIndex = 18
        Me.txtViskoviR.Tag = "98"
        Me.txtViskoviR.ToolTipController = Me.ToolTipController1
        '
        'lblRealizacija
        '
        Me.lblRealizacija.Location = New System.Drawing.Point(6, 139)
        Me.lblRealizacija.Name = "lblRealizacija"
        Me.lblRealizacija.Size = New System.Drawing.Size(60, 13)
        Me.lblRealizacija.TabIndex = 13
        Me.lblRealizacija.Text = "lblRealizacija"
        '
        'txtRealizacijaP
        '
        Me.txtRealizacijaP.EditValue = ""
        Me.txtRealizacijaP.EnterMoveNextControl = True
        Me.txtRealizacijaP.Location = New System.Drawing.Point(205, 138)
        Me.txtRealizacijaP.Name = "txtRealizacijaP"
        Me.txtRealizacijaP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRealizacijaP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRealizacijaP.Properties.MaxLength = 10
        Me.txtRealizacijaP.Size = New System.Drawing.Size(76, 20)
        Me.txtRealizacijaP.TabIndex = 15
        Me.txtRealizacijaP.Tag = "98"
        Me.txtRealizacijaP.ToolTipController = Me.ToolTipController1
        '
        'txtRealizacijaR
        '
        Me.txtRealizacijaR.EditValue = ""
        Me.txtRealizacijaR.EnterMoveNextControl = True
        Me.txtRealizacijaR.Location = New System.Drawing.Point(123, 138)
        Me.txtRealizacijaR.Name = "txtRealizacijaR"
        Me.txtRealizacijaR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRealizacijaR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRealizacijaR.Properties.MaxLength = 10
        Me.txtRealizacijaR.Size = New System.Drawing.Size(76, 20)
        Me.txtRealizacijaR.TabIndex = 14
        Me.txtRealizacijaR.Tag = "98"
        Me.txtRealizacijaR.ToolTipController = Me.ToolTipController1
        '
        'lblNabavna
        '
        Me.lblNabavna.Location = New System.Drawing.Point(5, 89)
        Me.lblNabavna.Name = "lblNabavna"
        Me.lblNabavna.Size = New System.Drawing.Size(53, 13)
        Me.lblNabavna.TabIndex = 5
        Me.lblNabavna.Text = "lblNabavna"
        '
        'txtNabavnaP
        '
        Me.txtNabavnaP.EditValue = ""
        Me.txtNabavnaP.EnterMoveNextControl = True
        Me.txtNabavnaP.Location = New System.Drawing.Point(205, 86)
        Me.txtNabavnaP.Name = "txtNabavnaP"
        Me.txtNabavnaP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNabavnaP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNabavnaP.Properties.MaxLength = 10
        Me.txtNabavnaP.Size = New System.Drawing.Size(76, 20)
        Me.txtNabavnaP.TabIndex = 7
        Me.txtNabavnaP.Tag = "98"
        Me.txtNabavnaP.ToolTipController = Me.ToolTipController1
        '
        'txtNabavnaR
        '
        Me.txtNabavnaR.EditValue = ""
        Me.txtNabavnaR.EnterMoveNextControl = True
        Me.txtNabavnaR.Location = New System.Drawing.Point(123, 86)
        Me.txtNabavnaR.Name = "txtNabavnaR"
        Me.txtNabavnaR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNabavnaR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNabavnaR.Properties.MaxLength = 10
        Me.txtNabavnaR.Size = New System.Drawing.Size(76, 20)
        Me.txtNabavnaR.TabIndex = 6
        Me.txtNabavnaR.Tag = "98"
        Me.txtNabavnaR.ToolTipController = Me.ToolTipController1
        '
        'lblMarza
        '
        Me.lblMarza.Location = New System.Drawing.Point(6, 115)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Size = New System.Drawing.Size(39, 13)
        Me.lblMarza.TabIndex = 9
        Me.lblMarza.Text = "lblMarza"
        '
        'txtMarzaP
        '
        Me.txtMarzaP.EditValue = ""
        Me.txtMarzaP.EnterMoveNextControl = True
        Me.txtMarzaP.Location = New System.Drawing.Point(205, 112)
        Me.txtMarzaP.Name = "txtMarzaP"
        Me.txtMarzaP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMarzaP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMarzaP.Properties.MaxLength = 10
        Me.txtMarzaP.Size = New System.Drawing.Size(76, 20)
        Me.txtMarzaP.TabIndex = 11
        Me.txtMarzaP.Tag = "98"
        Me.txtMarzaP.ToolTipController = Me.ToolTipController1
        '
        'txtMarzaR
        '
        Me.txtMarzaR.EditValue = ""
        Me.txtMarzaR.EnterMoveNextControl = True
        Me.txtMarzaR.Location = New System.Drawing.Point(123, 112)
        Me.txtMarzaR.Name = "txtMarzaR"
        Me.txtMarzaR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMarzaR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMarzaR.Properties.MaxLength = 10
        Me.txtMarzaR.Size = New System.Drawing.Size(76, 20)
        Me.txtMarzaR.TabIndex = 10
        Me.txtMarzaR.Tag = "98"
        Me.txtMarzaR.ToolTipController = Me.ToolTipController1
        '
        'lblProizvodi
        '
        Me.lblProizvodi.Location = New System.Drawing.Point(205, 40)
        Me.lblProizvodi.Name = "lblProizvodi"
        Me.lblProizvodi.Size = New System.Drawing.Size(53, 13)
        Me.lblProizvodi.TabIndex = 4
        Me.lblProizvodi.Text = "lblProizvodi"
        '
        'lblRoba
        '
        Me.lblRoba.Location = New System.Drawing.Point(123, 40)
        Me.lblRoba.Name = "lblRoba"
        Me.lblRoba.Size = New System.Drawing.Size(35, 13)
        Me.lblRoba.TabIndex = 3
        Me.lblRoba.Text = "lblRoba"
        '
        'txtKonto
        '
        Me.txtKonto.EditValue = ""
        Me.txtKonto.EnterMoveNextControl = True
        Me.txtKonto.Location = New System.Drawing.Point(123, 60)
        Me.txtKonto.Name = "txtKonto"
        Me.txtKonto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKonto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKonto.Properties.MaxLength = 10
        Me.txtKonto.Size = New System.Drawing.Size(76, 20)
        Me.txtKonto.TabIndex = 1
        Me.txtKonto.Tag = "98"
        Me.txtKonto.ToolTipController = Me.ToolTipController1
        '
        'ceAktivno
        '
        Me.ceAktivno.EnterMoveNextControl = True
        Me.ceAktivno.Location = New System.Drawing.Point(19, 372)
        Me.ceAktivno.Name = "ceAktivno"
        Me.ceAktivno.Properties.Caption = "ceAktivno"
        Me.ceAktivno.Size = New System.Drawing.Size(96, 20)
        Me.ceAktivno.TabIndex = 41
        '
        'lblKonto
        '
        Me.lblKonto.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKonto.Appearance.Options.UseFont = True
        Me.lblKonto.Location = New System.Drawing.Point(6, 63)
        Me.lblKonto.Name = "lblKonto"
        Me.lblKonto.Size = New System.Drawing.Size(38, 13)
        Me.lblKonto.TabIndex = 0
        Me.lblKonto.Text = "lblKonto"
        '
        'xTP3
        '
        Me.xTP3.Controls.Add(Me.LookUpGrad)
        Me.xTP3.Controls.Add(Me.lbnObrJed)
        Me.xTP3.Controls.Add(Me.txtObrJed)
        Me.xTP3.Controls.Add(Me.lblObrJed)
        Me.xTP3.Controls.Add(Me.btnPreuzmiZaglavlje)
        Me.xTP3.Controls.Add(Me.txtFakturaFormula)
        Me.xTP3.Controls.Add(Me.lblFakturaFormula)
        Me.xTP3.Controls.Add(Me.txtSud)
        Me.xTP3.Controls.Add(Me.lblSUD)
        Me.xTP3.Controls.Add(Me.txtPIB)
        Me.xTP3.Controls.Add(Me.lblPDV)
        Me.xTP3.Controls.Add(Me.txtJIB)
        Me.xTP3.Controls.Add(Me.lblJIB)
        Me.xTP3.Controls.Add(Me.txtRacun)
        Me.xTP3.Controls.Add(Me.lblRacun)
        Me.xTP3.Controls.Add(Me.txtBanka)
        Me.xTP3.Controls.Add(Me.lblBanka)
        Me.xTP3.Controls.Add(Me.txtRTF)
        Me.xTP3.Controls.Add(Me.lblRTF)
        Me.xTP3.Controls.Add(Me.lblDirektor)
        Me.xTP3.Controls.Add(Me.lblWWW)
        Me.xTP3.Controls.Add(Me.txtDirektor)
        Me.xTP3.Controls.Add(Me.txtWWW)
        Me.xTP3.Controls.Add(Me.lblFax)
        Me.xTP3.Controls.Add(Me.lblTelefon)
        Me.xTP3.Controls.Add(Me.lblEmail)
        Me.xTP3.Controls.Add(Me.txtFax)
        Me.xTP3.Controls.Add(Me.txtTelefon)
        Me.xTP3.Controls.Add(Me.txtEmail)
        Me.xTP3.Controls.Add(Me.lblAdresa)
        Me.xTP3.Controls.Add(Me.lblZip)
        Me.xTP3.Controls.Add(Me.txtAdresa)
        Me.xTP3.Controls.Add(Me.txtZIP)
        Me.xTP3.Controls.Add(Me.lblGrad)
        Me.xTP3.Controls.Add(Me.lblNaziv)
        Me.xTP3.Controls.Add(Me.txtNaziv)
        Me.xTP3.Name = "xTP3"
        Me.xTP3.Size = New System.Drawing.Size(648, 455)
        Me.xTP3.Text = "XtraTabPage3"
        '
        'LookUpGrad
        '
        Me.LookUpGrad.Location = New System.Drawing.Point(123, 85)
        Me.LookUpGrad.Name = "LookUpGrad"
        Me.LookUpGrad.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpGrad.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpGrad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpGrad.Properties.DropDownRows = 10
        Me.LookUpGrad.Properties.NullText = ""
        Me.LookUpGrad.Properties.ShowFooter = False
        Me.LookUpGrad.Properties.ShowHeader = False
        Me.LookUpGrad.Size = New System.Drawing.Size(180, 20)
        Me.LookUpGrad.TabIndex = 4
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(309, 270)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 33
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EditValue = ""
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(123, 267)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(180, 20)
        Me.txtObrJed.TabIndex = 32
        Me.txtObrJed.ToolTipController = Me.ToolTipController1
        '
        'lblObrJed
        '
        Me.lblObrJed.Location = New System.Drawing.Point(6, 270)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 31
        Me.lblObrJed.Text = "lblObrJed"
        '
        'btnPreuzmiZaglavlje
        '
        Me.btnPreuzmiZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreuzmiZaglavlje.Location = New System.Drawing.Point(404, 19)
        Me.btnPreuzmiZaglavlje.Name = "btnPreuzmiZaglavlje"
        Me.btnPreuzmiZaglavlje.Size = New System.Drawing.Size(216, 34)
        Me.btnPreuzmiZaglavlje.TabIndex = 45
        Me.btnPreuzmiZaglavlje.Text = "btnPreuzmiZaglavlje"
        '
        'txtFakturaFormula
        '
        Me.txtFakturaFormula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFakturaFormula.EditValue = ""
        Me.txtFakturaFormula.EnterMoveNextControl = True
        Me.txtFakturaFormula.Location = New System.Drawing.Point(440, 241)
        Me.txtFakturaFormula.Name = "txtFakturaFormula"
        Me.txtFakturaFormula.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFakturaFormula.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFakturaFormula.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFakturaFormula.Properties.MaxLength = 30
        Me.txtFakturaFormula.Size = New System.Drawing.Size(180, 20)
        SuperToolTip1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem1.Text = "Formula za kreiranje brojčanika na fakturama."
        ToolTipItem1.LeftIndent = 6
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Za neke dodatne primjere pravljenja provjerite našu web stranicu http://www.primjer.example"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.txtFakturaFormula.SuperTip = SuperToolTip1
        Me.txtFakturaFormula.TabIndex = 30
        Me.txtFakturaFormula.ToolTipController = Me.ToolTipSuperControlor
        '
        'ToolTipSuperControlor
        '
        Me.ToolTipSuperControlor.AllowHtmlText = True
        Me.ToolTipSuperControlor.AutoPopDelay = 12000
        Me.ToolTipSuperControlor.InitialDelay = 300
        Me.ToolTipSuperControlor.Rounded = True
        Me.ToolTipSuperControlor.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        '
        'lblFakturaFormula
        '
        Me.lblFakturaFormula.Location = New System.Drawing.Point(323, 244)
        Me.lblFakturaFormula.Name = "lblFakturaFormula"
        Me.lblFakturaFormula.Size = New System.Drawing.Size(85, 13)
        Me.lblFakturaFormula.TabIndex = 29
        Me.lblFakturaFormula.Text = "lblFakturaFormula"
        '
        'txtSud
        '
        Me.txtSud.EditValue = ""
        Me.txtSud.EnterMoveNextControl = True
        Me.txtSud.Location = New System.Drawing.Point(123, 241)
        Me.txtSud.Name = "txtSud"
        Me.txtSud.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSud.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSud.Properties.MaxLength = 100
        Me.txtSud.Size = New System.Drawing.Size(180, 20)
        Me.txtSud.TabIndex = 28
        Me.txtSud.ToolTipController = Me.ToolTipController1
        '
        'lblSUD
        '
        Me.lblSUD.Location = New System.Drawing.Point(6, 244)
        Me.lblSUD.Name = "lblSUD"
        Me.lblSUD.Size = New System.Drawing.Size(30, 13)
        Me.lblSUD.TabIndex = 27
        Me.lblSUD.Text = "lblSUD"
        '
        'txtPIB
        '
        Me.txtPIB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPIB.EditValue = ""
        Me.txtPIB.EnterMoveNextControl = True
        Me.txtPIB.Location = New System.Drawing.Point(440, 215)
        Me.txtPIB.Name = "txtPIB"
        Me.txtPIB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPIB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPIB.Properties.MaxLength = 13
        Me.txtPIB.Size = New System.Drawing.Size(180, 20)
        Me.txtPIB.TabIndex = 26
        Me.txtPIB.ToolTipController = Me.ToolTipController1
        '
        'lblPDV
        '
        Me.lblPDV.Location = New System.Drawing.Point(323, 218)
        Me.lblPDV.Name = "lblPDV"
        Me.lblPDV.Size = New System.Drawing.Size(29, 13)
        Me.lblPDV.TabIndex = 25
        Me.lblPDV.Text = "lblPDV"
        '
        'txtJIB
        '
        Me.txtJIB.EditValue = ""
        Me.txtJIB.EnterMoveNextControl = True
        Me.txtJIB.Location = New System.Drawing.Point(123, 215)
        Me.txtJIB.Name = "txtJIB"
        Me.txtJIB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtJIB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtJIB.Properties.MaxLength = 13
        Me.txtJIB.Size = New System.Drawing.Size(180, 20)
        Me.txtJIB.TabIndex = 24
        Me.txtJIB.ToolTipController = Me.ToolTipController1
        '
        'lblJIB
        '
        Me.lblJIB.Location = New System.Drawing.Point(6, 218)
        Me.lblJIB.Name = "lblJIB"
        Me.lblJIB.Size = New System.Drawing.Size(25, 13)
        Me.lblJIB.TabIndex = 23
        Me.lblJIB.Text = "lblJIB"
        '
        'txtRacun
        '
        Me.txtRacun.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRacun.EditValue = ""
        Me.txtRacun.EnterMoveNextControl = True
        Me.txtRacun.Location = New System.Drawing.Point(440, 189)
        Me.txtRacun.Name = "txtRacun"
        Me.txtRacun.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRacun.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRacun.Properties.MaxLength = 20
        Me.txtRacun.Size = New System.Drawing.Size(180, 20)
        Me.txtRacun.TabIndex = 22
        Me.txtRacun.ToolTipController = Me.ToolTipController1
        '
        'lblRacun
        '
        Me.lblRacun.Location = New System.Drawing.Point(323, 192)
        Me.lblRacun.Name = "lblRacun"
        Me.lblRacun.Size = New System.Drawing.Size(40, 13)
        Me.lblRacun.TabIndex = 21
        Me.lblRacun.Text = "lblRacun"
        '
        'txtBanka
        '
        Me.txtBanka.EditValue = ""
        Me.txtBanka.EnterMoveNextControl = True
        Me.txtBanka.Location = New System.Drawing.Point(123, 189)
        Me.txtBanka.Name = "txtBanka"
        Me.txtBanka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBanka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBanka.Properties.MaxLength = 30
        Me.txtBanka.Size = New System.Drawing.Size(180, 20)
        Me.txtBanka.TabIndex = 20
        Me.txtBanka.ToolTipController = Me.ToolTipController1
        '
        'lblBanka
        '
        Me.lblBanka.Location = New System.Drawing.Point(6, 192)
        Me.lblBanka.Name = "lblBanka"
        Me.lblBanka.Size = New System.Drawing.Size(39, 13)
        Me.lblBanka.TabIndex = 19
        Me.lblBanka.Text = "lblBanka"
        '
        'txtRTF
        '
        Me.txtRTF.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRTF.EnterMoveNextControl = True
        Me.txtRTF.Location = New System.Drawing.Point(123, 293)
        Me.txtRTF.Name = "txtRTF"
        Me.txtRTF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRTF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRTF.Properties.MaxLength = 1000
        Me.txtRTF.Size = New System.Drawing.Size(497, 123)
        Me.txtRTF.TabIndex = 35
        '
        'lblRTF
        '
        Me.lblRTF.Location = New System.Drawing.Point(6, 295)
        Me.lblRTF.Name = "lblRTF"
        Me.lblRTF.Size = New System.Drawing.Size(19, 13)
        Me.lblRTF.TabIndex = 34
        Me.lblRTF.Text = "RTF"
        '
        'lblDirektor
        '
        Me.lblDirektor.Location = New System.Drawing.Point(323, 166)
        Me.lblDirektor.Name = "lblDirektor"
        Me.lblDirektor.Size = New System.Drawing.Size(48, 13)
        Me.lblDirektor.TabIndex = 17
        Me.lblDirektor.Text = "lblDirektor"
        '
        'lblWWW
        '
        Me.lblWWW.Location = New System.Drawing.Point(6, 166)
        Me.lblWWW.Name = "lblWWW"
        Me.lblWWW.Size = New System.Drawing.Size(40, 13)
        Me.lblWWW.TabIndex = 15
        Me.lblWWW.Text = "lblWWW"
        '
        'txtDirektor
        '
        Me.txtDirektor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDirektor.EditValue = ""
        Me.txtDirektor.EnterMoveNextControl = True
        Me.txtDirektor.Location = New System.Drawing.Point(440, 163)
        Me.txtDirektor.Name = "txtDirektor"
        Me.txtDirektor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDirektor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDirektor.Properties.MaxLength = 50
        Me.txtDirektor.Size = New System.Drawing.Size(180, 20)
        Me.txtDirektor.TabIndex = 18
        Me.txtDirektor.ToolTipController = Me.ToolTipController1
        '
        'txtWWW
        '
        Me.txtWWW.EditValue = ""
        Me.txtWWW.EnterMoveNextControl = True
        Me.txtWWW.Location = New System.Drawing.Point(123, 163)
        Me.txtWWW.Name = "txtWWW"
        Me.txtWWW.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtWWW.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtWWW.Properties.MaxLength = 50
        Me.txtWWW.Size = New System.Drawing.Size(180, 20)
        Me.txtWWW.TabIndex = 16
        Me.txtWWW.ToolTipController = Me.ToolTipController1
        '
        'lblFax
        '
        Me.lblFax.Location = New System.Drawing.Point(323, 140)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(28, 13)
        Me.lblFax.TabIndex = 13
        Me.lblFax.Text = "lblFax"
        '
        'lblTelefon
        '
        Me.lblTelefon.Location = New System.Drawing.Point(6, 140)
        Me.lblTelefon.Name = "lblTelefon"
        Me.lblTelefon.Size = New System.Drawing.Size(46, 13)
        Me.lblTelefon.TabIndex = 11
        Me.lblTelefon.Text = "lblTelefon"
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(323, 114)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(34, 13)
        Me.lblEmail.TabIndex = 9
        Me.lblEmail.Text = "lblEmail"
        '
        'txtFax
        '
        Me.txtFax.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFax.EditValue = ""
        Me.txtFax.EnterMoveNextControl = True
        Me.txtFax.Location = New System.Drawing.Point(440, 137)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFax.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFax.Properties.MaxLength = 20
        Me.txtFax.Size = New System.Drawing.Size(180, 20)
        Me.txtFax.TabIndex = 14
        Me.txtFax.ToolTipController = Me.ToolTipController1
        '
        'txtTelefon
        '
        Me.txtTelefon.EditValue = ""
        Me.txtTelefon.EnterMoveNextControl = True
        Me.txtTelefon.Location = New System.Drawing.Point(123, 137)
        Me.txtTelefon.Name = "txtTelefon"
        Me.txtTelefon.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTelefon.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTelefon.Properties.MaxLength = 20
        Me.txtTelefon.Size = New System.Drawing.Size(180, 20)
        Me.txtTelefon.TabIndex = 12
        Me.txtTelefon.ToolTipController = Me.ToolTipController1
        '
        'txtEmail
        '
        Me.txtEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmail.EditValue = ""
        Me.txtEmail.EnterMoveNextControl = True
        Me.txtEmail.Location = New System.Drawing.Point(440, 111)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtEmail.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtEmail.Properties.MaxLength = 50
        Me.txtEmail.Size = New System.Drawing.Size(180, 20)
        Me.txtEmail.TabIndex = 10
        Me.txtEmail.ToolTipController = Me.ToolTipController1
        '
        'lblAdresa
        '
        Me.lblAdresa.Location = New System.Drawing.Point(6, 114)
        Me.lblAdresa.Name = "lblAdresa"
        Me.lblAdresa.Size = New System.Drawing.Size(44, 13)
        Me.lblAdresa.TabIndex = 7
        Me.lblAdresa.Text = "lblAdresa"
        '
        'lblZip
        '
        Me.lblZip.Location = New System.Drawing.Point(323, 88)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Size = New System.Drawing.Size(26, 13)
        Me.lblZip.TabIndex = 5
        Me.lblZip.Text = "lblZIP"
        '
        'txtAdresa
        '
        Me.txtAdresa.EditValue = ""
        Me.txtAdresa.EnterMoveNextControl = True
        Me.txtAdresa.Location = New System.Drawing.Point(123, 111)
        Me.txtAdresa.Name = "txtAdresa"
        Me.txtAdresa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtAdresa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAdresa.Properties.MaxLength = 50
        Me.txtAdresa.Size = New System.Drawing.Size(180, 20)
        Me.txtAdresa.TabIndex = 8
        Me.txtAdresa.ToolTipController = Me.ToolTipController1
        '
        'txtZIP
        '
        Me.txtZIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZIP.EditValue = ""
        Me.txtZIP.EnterMoveNextControl = True
        Me.txtZIP.Location = New System.Drawing.Point(440, 85)
        Me.txtZIP.Name = "txtZIP"
        Me.txtZIP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtZIP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtZIP.Properties.MaxLength = 20
        Me.txtZIP.Size = New System.Drawing.Size(180, 20)
        Me.txtZIP.TabIndex = 6
        Me.txtZIP.ToolTipController = Me.ToolTipController1
        '
        'lblGrad
        '
        Me.lblGrad.Location = New System.Drawing.Point(6, 88)
        Me.lblGrad.Name = "lblGrad"
        Me.lblGrad.Size = New System.Drawing.Size(33, 13)
        Me.lblGrad.TabIndex = 3
        Me.lblGrad.Text = "lblGrad"
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(6, 62)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 1
        Me.lblNaziv.Text = "lblNaziv"
        '
        'txtNaziv
        '
        Me.txtNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNaziv.EditValue = ""
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(123, 59)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Properties.MaxLength = 250
        Me.txtNaziv.Size = New System.Drawing.Size(497, 20)
        Me.txtNaziv.TabIndex = 2
        Me.txtNaziv.ToolTipController = Me.ToolTipController1
        '
        'xTP4
        '
        Me.xTP4.Controls.Add(Me.txtVisinaFooter)
        Me.xTP4.Controls.Add(Me.lblVisinaFooter)
        Me.xTP4.Controls.Add(Me.txtVisinaHeadera)
        Me.xTP4.Controls.Add(Me.lblVisinaHeader)
        Me.xTP4.Controls.Add(Me.lblFooterPicture)
        Me.xTP4.Controls.Add(Me.imgFooter)
        Me.xTP4.Controls.Add(Me.lblHeaderPicture)
        Me.xTP4.Controls.Add(Me.imgHeader)
        Me.xTP4.Name = "xTP4"
        Me.xTP4.Size = New System.Drawing.Size(648, 455)
        Me.xTP4.Text = "XtraTabPage4"
        '
        'txtVisinaFooter
        '
        Me.txtVisinaFooter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVisinaFooter.EnterMoveNextControl = True
        Me.txtVisinaFooter.Location = New System.Drawing.Point(440, 217)
        Me.txtVisinaFooter.Name = "txtVisinaFooter"
        Me.txtVisinaFooter.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVisinaFooter.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtVisinaFooter.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVisinaFooter.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVisinaFooter.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVisinaFooter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVisinaFooter.Properties.EditFormat.FormatString = "n0"
        Me.txtVisinaFooter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVisinaFooter.Properties.Mask.EditMask = "n0"
        Me.txtVisinaFooter.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtVisinaFooter.Properties.Mask.ShowPlaceHolders = False
        Me.txtVisinaFooter.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtVisinaFooter.Properties.MaxLength = 3
        Me.txtVisinaFooter.Size = New System.Drawing.Size(185, 20)
        Me.txtVisinaFooter.TabIndex = 7
        Me.txtVisinaFooter.ToolTipController = Me.ToolTipController1
        '
        'lblVisinaFooter
        '
        Me.lblVisinaFooter.Location = New System.Drawing.Point(323, 220)
        Me.lblVisinaFooter.Name = "lblVisinaFooter"
        Me.lblVisinaFooter.Size = New System.Drawing.Size(69, 13)
        Me.lblVisinaFooter.TabIndex = 6
        Me.lblVisinaFooter.Text = "lblVisinaFooter"
        '
        'txtVisinaHeadera
        '
        Me.txtVisinaHeadera.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVisinaHeadera.EnterMoveNextControl = True
        Me.txtVisinaHeadera.Location = New System.Drawing.Point(123, 217)
        Me.txtVisinaHeadera.Name = "txtVisinaHeadera"
        Me.txtVisinaHeadera.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVisinaHeadera.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtVisinaHeadera.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVisinaHeadera.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVisinaHeadera.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVisinaHeadera.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVisinaHeadera.Properties.EditFormat.FormatString = "n0"
        Me.txtVisinaHeadera.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVisinaHeadera.Properties.Mask.EditMask = "n0"
        Me.txtVisinaHeadera.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtVisinaHeadera.Properties.Mask.ShowPlaceHolders = False
        Me.txtVisinaHeadera.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtVisinaHeadera.Properties.MaxLength = 3
        Me.txtVisinaHeadera.Size = New System.Drawing.Size(180, 20)
        Me.txtVisinaHeadera.TabIndex = 5
        Me.txtVisinaHeadera.ToolTipController = Me.ToolTipController1
        '
        'lblVisinaHeader
        '
        Me.lblVisinaHeader.Location = New System.Drawing.Point(6, 220)
        Me.lblVisinaHeader.Name = "lblVisinaHeader"
        Me.lblVisinaHeader.Size = New System.Drawing.Size(72, 13)
        Me.lblVisinaHeader.TabIndex = 4
        Me.lblVisinaHeader.Text = "lblVisinaHeader"
        '
        'lblFooterPicture
        '
        Me.lblFooterPicture.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFooterPicture.Appearance.Options.UseFont = True
        Me.lblFooterPicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFooterPicture.Location = New System.Drawing.Point(6, 120)
        Me.lblFooterPicture.Name = "lblFooterPicture"
        Me.lblFooterPicture.Size = New System.Drawing.Size(75, 13)
        Me.lblFooterPicture.TabIndex = 2
        Me.lblFooterPicture.Text = "lblFooterPicture"
        '
        'imgFooter
        '
        Me.imgFooter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgFooter.Location = New System.Drawing.Point(123, 120)
        Me.imgFooter.Name = "imgFooter"
        Me.imgFooter.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.imgFooter.Size = New System.Drawing.Size(502, 91)
        Me.imgFooter.TabIndex = 3
        '
        'lblHeaderPicture
        '
        Me.lblHeaderPicture.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblHeaderPicture.Appearance.Options.UseFont = True
        Me.lblHeaderPicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHeaderPicture.Location = New System.Drawing.Point(6, 26)
        Me.lblHeaderPicture.Name = "lblHeaderPicture"
        Me.lblHeaderPicture.Size = New System.Drawing.Size(78, 13)
        Me.lblHeaderPicture.TabIndex = 0
        Me.lblHeaderPicture.Text = "lblHeaderPicture"
        '
        'imgHeader
        '
        Me.imgHeader.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgHeader.Location = New System.Drawing.Point(123, 23)
        Me.imgHeader.Name = "imgHeader"
        Me.imgHeader.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.imgHeader.Size = New System.Drawing.Size(502, 91)
        Me.imgHeader.TabIndex = 1
        '
        'xTP5
        '
        Me.xTP5.Controls.Add(Me.GCprava)
        Me.xTP5.Controls.Add(Me.lblKorisnickaPrava)
        Me.xTP5.Name = "xTP5"
        Me.xTP5.Size = New System.Drawing.Size(648, 455)
        Me.xTP5.Text = "XtraTabPage5"
        '
        'GCprava
        '
        Me.GCprava.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCprava.Location = New System.Drawing.Point(32, 70)
        Me.GCprava.MainView = Me.GViewPrava
        Me.GCprava.Name = "GCprava"
        Me.GCprava.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepItemImageCombo})
        Me.GCprava.Size = New System.Drawing.Size(576, 364)
        Me.GCprava.TabIndex = 1
        Me.GCprava.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewPrava})
        '
        'GViewPrava
        '
        Me.GViewPrava.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSkladiste, Me.colUserID, Me.colVrstaPrava, Me.colSUR_VRSTAPRAVA2, Me.colKorisnik})
        Me.GViewPrava.GridControl = Me.GCprava
        Me.GViewPrava.IndicatorWidth = 200
        Me.GViewPrava.Name = "GViewPrava"
        '
        'colSkladiste
        '
        Me.colSkladiste.Caption = "GridColumn1"
        Me.colSkladiste.FieldName = "SUR_SKLADISTE"
        Me.colSkladiste.Name = "colSkladiste"
        Me.colSkladiste.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSkladiste.OptionsColumn.ShowInCustomizationForm = False
        '
        'colUserID
        '
        Me.colUserID.Caption = "GridColumn1"
        Me.colUserID.FieldName = "SUR_USERID"
        Me.colUserID.Name = "colUserID"
        Me.colUserID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colUserID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colVrstaPrava
        '
        Me.colVrstaPrava.Caption = "GridColumn1"
        Me.colVrstaPrava.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colVrstaPrava.FieldName = "SUR_VRSTAPRAVA"
        Me.colVrstaPrava.Name = "colVrstaPrava"
        Me.colVrstaPrava.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AllowGrayed = True
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Caption = "Check"
        Me.RepositoryItemCheckEdit1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.RepositoryItemCheckEdit1.DisplayValueChecked = "2"
        Me.RepositoryItemCheckEdit1.DisplayValueGrayed = "1"
        Me.RepositoryItemCheckEdit1.DisplayValueUnchecked = "0"
        Me.RepositoryItemCheckEdit1.FullFocusRect = True
        Me.RepositoryItemCheckEdit1.ImageOptions.ImageChecked = CType(resources.GetObject("RepositoryItemCheckEdit1.ImageOptions.ImageChecked"), System.Drawing.Image)
        Me.RepositoryItemCheckEdit1.ImageOptions.ImageGrayed = CType(resources.GetObject("RepositoryItemCheckEdit1.ImageOptions.ImageGrayed"), System.Drawing.Image)
        Me.RepositoryItemCheckEdit1.ImageOptions.ImageUnchecked = CType(resources.GetObject("RepositoryItemCheckEdit1.ImageOptions.ImageUnchecked"), System.Drawing.Image)
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.Tag = 0
        Me.RepositoryItemCheckEdit1.ValueChecked = CType(2, Short)
        Me.RepositoryItemCheckEdit1.ValueGrayed = CType(1, Short)
        Me.RepositoryItemCheckEdit1.ValueUnchecked = CType(0, Short)
        '
        'colSUR_VRSTAPRAVA2
        '
        Me.colSUR_VRSTAPRAVA2.Caption = "GridColumn1"
        Me.colSUR_VRSTAPRAVA2.ColumnEdit = Me.RepItemImageCombo
        Me.colSUR_VRSTAPRAVA2.FieldName = "SUR_VRSTAPRAVA"
        Me.colSUR_VRSTAPRAVA2.Name = "colSUR_VRSTAPRAVA2"
        Me.colSUR_VRSTAPRAVA2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSUR_VRSTAPRAVA2.Visible = True
        Me.colSUR_VRSTAPRAVA2.VisibleIndex = 0
        '
        'RepItemImageCombo
        '
        Me.RepItemImageCombo.AutoHeight = False
        Me.RepItemImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepItemImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Samo stanja", CType(-1, Short), 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Bez prava", CType(0, Short), 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Čitanje", CType(1, Short), 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Puna prava", CType(2, Short), 3)})
        Me.RepItemImageCombo.Name = "RepItemImageCombo"
        Me.RepItemImageCombo.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.RepItemImageCombo.SmallImages = Me.imgCol
        Me.RepItemImageCombo.Tag = CType(0, Short)
        '
        'imgCol
        '
        Me.imgCol.ImageSize = New System.Drawing.Size(20, 20)
        Me.imgCol.ImageStream = CType(resources.GetObject("imgCol.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imgCol.Images.SetKeyName(0, "ReadOnly20-2.png")
        Me.imgCol.Images.SetKeyName(1, "NoRights20.png")
        Me.imgCol.Images.SetKeyName(2, "ReadOnly20.png")
        Me.imgCol.Images.SetKeyName(3, "FullRights20.png")
        '
        'colKorisnik
        '
        Me.colKorisnik.Caption = "GridColumn1"
        Me.colKorisnik.FieldName = "Korisnik"
        Me.colKorisnik.Name = "colKorisnik"
        Me.colKorisnik.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colKorisnik.OptionsColumn.ShowInCustomizationForm = False
        '
        'lblKorisnickaPrava
        '
        Me.lblKorisnickaPrava.Appearance.Options.UseTextOptions = True
        Me.lblKorisnickaPrava.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblKorisnickaPrava.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblKorisnickaPrava.Location = New System.Drawing.Point(32, 27)
        Me.lblKorisnickaPrava.Name = "lblKorisnickaPrava"
        Me.lblKorisnickaPrava.Size = New System.Drawing.Size(576, 37)
        Me.lblKorisnickaPrava.TabIndex = 0
        Me.lblKorisnickaPrava.Text = "lblKorisnickaPrava"
        '
        'xTP6
        '
        Me.xTP6.Controls.Add(Me.btnAkcijskiKuponi)
        Me.xTP6.Controls.Add(Me.ceSmjenaNaNivouProdavnice)
        Me.xTP6.Controls.Add(Me.cboPromoKonto)
        Me.xTP6.Controls.Add(Me.lblPromoKonto)
        Me.xTP6.Controls.Add(Me.lbnPartnerZaBodove)
        Me.xTP6.Controls.Add(Me.lbnPromoPartner)
        Me.xTP6.Controls.Add(Me.txtPromoPartner)
        Me.xTP6.Controls.Add(Me.lblPromoPartner)
        Me.xTP6.Controls.Add(Me.txtVagaZnak)
        Me.xTP6.Controls.Add(Me.lblVagaZnak)
        Me.xTP6.Controls.Add(Me.lblIznosZaAkcije)
        Me.xTP6.Controls.Add(Me.ceIznosZaAkcije)
        Me.xTP6.Controls.Add(Me.lblFooter)
        Me.xTP6.Controls.Add(Me.lblHeader)
        Me.xTP6.Controls.Add(Me.txtPartnerZaBodove)
        Me.xTP6.Controls.Add(Me.lblPartnerZaBodove)
        Me.xTP6.Controls.Add(Me.ceKuponZaBodove)
        Me.xTP6.Controls.Add(Me.ceKuponZaAkcije)
        Me.xTP6.Controls.Add(Me.lblIznosPologa)
        Me.xTP6.Controls.Add(Me.ceIznosPologa)
        Me.xTP6.Controls.Add(Me.cePologSeKoristi)
        Me.xTP6.Controls.Add(Me.txtFooter)
        Me.xTP6.Controls.Add(Me.txtHeader)
        Me.xTP6.Name = "xTP6"
        Me.xTP6.Size = New System.Drawing.Size(648, 455)
        Me.xTP6.Text = "POS"
        '
        'btnAkcijskiKuponi
        '
        Me.btnAkcijskiKuponi.Location = New System.Drawing.Point(199, 222)
        Me.btnAkcijskiKuponi.Name = "btnAkcijskiKuponi"
        Me.btnAkcijskiKuponi.Size = New System.Drawing.Size(261, 32)
        Me.btnAkcijskiKuponi.TabIndex = 23
        Me.btnAkcijskiKuponi.Text = "akCijSKi kuPonI"
        '
        'ceSmjenaNaNivouProdavnice
        '
        Me.ceSmjenaNaNivouProdavnice.EnterMoveNextControl = True
        Me.ceSmjenaNaNivouProdavnice.Location = New System.Drawing.Point(199, 146)
        Me.ceSmjenaNaNivouProdavnice.Name = "ceSmjenaNaNivouProdavnice"
        Me.ceSmjenaNaNivouProdavnice.Properties.Caption = "ceSmjenaNaNivouProdavnice"
        Me.ceSmjenaNaNivouProdavnice.Size = New System.Drawing.Size(334, 20)
        Me.ceSmjenaNaNivouProdavnice.TabIndex = 19
        '
        'cboPromoKonto
        '
        Me.cboPromoKonto.EnterMoveNextControl = True
        Me.cboPromoKonto.Location = New System.Drawing.Point(201, 120)
        Me.cboPromoKonto.Name = "cboPromoKonto"
        Me.cboPromoKonto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboPromoKonto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboPromoKonto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPromoKonto.Properties.DropDownRows = 10
        Me.cboPromoKonto.Properties.ImmediatePopup = True
        Me.cboPromoKonto.Properties.NullText = ""
        Me.cboPromoKonto.Properties.ShowFooter = False
        Me.cboPromoKonto.Properties.ShowHeader = False
        Me.cboPromoKonto.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cboPromoKonto.Size = New System.Drawing.Size(259, 20)
        Me.cboPromoKonto.TabIndex = 18
        '
        'lblPromoKonto
        '
        Me.lblPromoKonto.Location = New System.Drawing.Point(81, 123)
        Me.lblPromoKonto.Name = "lblPromoKonto"
        Me.lblPromoKonto.Size = New System.Drawing.Size(68, 13)
        Me.lblPromoKonto.TabIndex = 17
        Me.lblPromoKonto.Text = "lblPromoKonto"
        '
        'lbnPartnerZaBodove
        '
        Me.lbnPartnerZaBodove.Location = New System.Drawing.Point(503, 393)
        Me.lbnPartnerZaBodove.Name = "lbnPartnerZaBodove"
        Me.lbnPartnerZaBodove.Size = New System.Drawing.Size(98, 13)
        Me.lbnPartnerZaBodove.TabIndex = 41
        Me.lbnPartnerZaBodove.Text = "lbnPartnerZaBodove"
        Me.lbnPartnerZaBodove.Visible = False
        '
        'lbnPromoPartner
        '
        Me.lbnPromoPartner.Location = New System.Drawing.Point(302, 97)
        Me.lbnPromoPartner.Name = "lbnPromoPartner"
        Me.lbnPromoPartner.Size = New System.Drawing.Size(80, 13)
        Me.lbnPromoPartner.TabIndex = 16
        Me.lbnPromoPartner.Text = "lbnPromoPartner"
        '
        'txtPromoPartner
        '
        Me.txtPromoPartner.EnterMoveNextControl = True
        Me.txtPromoPartner.Location = New System.Drawing.Point(201, 94)
        Me.txtPromoPartner.Name = "txtPromoPartner"
        Me.txtPromoPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPromoPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPromoPartner.Properties.MaxLength = 13
        Me.txtPromoPartner.Size = New System.Drawing.Size(95, 20)
        Me.txtPromoPartner.TabIndex = 15
        '
        'lblPromoPartner
        '
        Me.lblPromoPartner.Location = New System.Drawing.Point(81, 97)
        Me.lblPromoPartner.Name = "lblPromoPartner"
        Me.lblPromoPartner.Size = New System.Drawing.Size(76, 13)
        Me.lblPromoPartner.TabIndex = 14
        Me.lblPromoPartner.Text = "lblPromoPartner"
        '
        'txtVagaZnak
        '
        Me.txtVagaZnak.EnterMoveNextControl = True
        Me.txtVagaZnak.Location = New System.Drawing.Point(201, 68)
        Me.txtVagaZnak.Name = "txtVagaZnak"
        Me.txtVagaZnak.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVagaZnak.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVagaZnak.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtVagaZnak.Properties.MaxLength = 3
        Me.txtVagaZnak.Size = New System.Drawing.Size(95, 20)
        Me.txtVagaZnak.TabIndex = 13
        '
        'lblVagaZnak
        '
        Me.lblVagaZnak.Location = New System.Drawing.Point(81, 71)
        Me.lblVagaZnak.Name = "lblVagaZnak"
        Me.lblVagaZnak.Size = New System.Drawing.Size(57, 13)
        Me.lblVagaZnak.TabIndex = 12
        Me.lblVagaZnak.Text = "lblVagaZnak"
        '
        'lblIznosZaAkcije
        '
        Me.lblIznosZaAkcije.Location = New System.Drawing.Point(81, 199)
        Me.lblIznosZaAkcije.Name = "lblIznosZaAkcije"
        Me.lblIznosZaAkcije.Size = New System.Drawing.Size(76, 13)
        Me.lblIznosZaAkcije.TabIndex = 21
        Me.lblIznosZaAkcije.Text = "lblIznosZaAkcije"
        '
        'ceIznosZaAkcije
        '
        Me.ceIznosZaAkcije.Enabled = False
        Me.ceIznosZaAkcije.EnterMoveNextControl = True
        Me.ceIznosZaAkcije.Location = New System.Drawing.Point(199, 196)
        Me.ceIznosZaAkcije.Name = "ceIznosZaAkcije"
        Me.ceIznosZaAkcije.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosZaAkcije.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosZaAkcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosZaAkcije.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosZaAkcije.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosZaAkcije.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosZaAkcije.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosZaAkcije.Properties.Mask.EditMask = "n2"
        Me.ceIznosZaAkcije.Size = New System.Drawing.Size(95, 20)
        Me.ceIznosZaAkcije.TabIndex = 22
        '
        'lblFooter
        '
        Me.lblFooter.Location = New System.Drawing.Point(350, 232)
        Me.lblFooter.Name = "lblFooter"
        Me.lblFooter.Size = New System.Drawing.Size(32, 13)
        Me.lblFooter.TabIndex = 2
        Me.lblFooter.Text = "Footer"
        Me.lblFooter.Visible = False
        '
        'lblHeader
        '
        Me.lblHeader.Location = New System.Drawing.Point(347, 194)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(35, 13)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Header"
        Me.lblHeader.Visible = False
        '
        'txtPartnerZaBodove
        '
        Me.txtPartnerZaBodove.Enabled = False
        Me.txtPartnerZaBodove.EnterMoveNextControl = True
        Me.txtPartnerZaBodove.Location = New System.Drawing.Point(402, 390)
        Me.txtPartnerZaBodove.Name = "txtPartnerZaBodove"
        Me.txtPartnerZaBodove.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartnerZaBodove.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartnerZaBodove.Size = New System.Drawing.Size(95, 20)
        Me.txtPartnerZaBodove.TabIndex = 11
        Me.txtPartnerZaBodove.Visible = False
        '
        'lblPartnerZaBodove
        '
        Me.lblPartnerZaBodove.Location = New System.Drawing.Point(282, 393)
        Me.lblPartnerZaBodove.Name = "lblPartnerZaBodove"
        Me.lblPartnerZaBodove.Size = New System.Drawing.Size(94, 13)
        Me.lblPartnerZaBodove.TabIndex = 10
        Me.lblPartnerZaBodove.Text = "lblPartnerZaBodove"
        Me.lblPartnerZaBodove.Visible = False
        '
        'ceKuponZaBodove
        '
        Me.ceKuponZaBodove.EnterMoveNextControl = True
        Me.ceKuponZaBodove.Location = New System.Drawing.Point(280, 365)
        Me.ceKuponZaBodove.Name = "ceKuponZaBodove"
        Me.ceKuponZaBodove.Properties.Caption = "ceKuponZaBodove"
        Me.ceKuponZaBodove.Size = New System.Drawing.Size(217, 20)
        Me.ceKuponZaBodove.TabIndex = 9
        Me.ceKuponZaBodove.Visible = False
        '
        'ceKuponZaAkcije
        '
        Me.ceKuponZaAkcije.EnterMoveNextControl = True
        Me.ceKuponZaAkcije.Location = New System.Drawing.Point(199, 171)
        Me.ceKuponZaAkcije.Name = "ceKuponZaAkcije"
        Me.ceKuponZaAkcije.Properties.Caption = "ceKuponZaAkcije"
        Me.ceKuponZaAkcije.Size = New System.Drawing.Size(217, 20)
        Me.ceKuponZaAkcije.TabIndex = 20
        '
        'lblIznosPologa
        '
        Me.lblIznosPologa.Location = New System.Drawing.Point(81, 45)
        Me.lblIznosPologa.Name = "lblIznosPologa"
        Me.lblIznosPologa.Size = New System.Drawing.Size(68, 13)
        Me.lblIznosPologa.TabIndex = 40
        Me.lblIznosPologa.Text = "lblIznosPologa"
        '
        'ceIznosPologa
        '
        Me.ceIznosPologa.Enabled = False
        Me.ceIznosPologa.EnterMoveNextControl = True
        Me.ceIznosPologa.Location = New System.Drawing.Point(201, 42)
        Me.ceIznosPologa.Name = "ceIznosPologa"
        Me.ceIznosPologa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosPologa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosPologa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosPologa.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosPologa.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosPologa.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosPologa.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosPologa.Properties.Mask.EditMask = "n2"
        Me.ceIznosPologa.Size = New System.Drawing.Size(95, 20)
        Me.ceIznosPologa.TabIndex = 5
        '
        'cePologSeKoristi
        '
        Me.cePologSeKoristi.EnterMoveNextControl = True
        Me.cePologSeKoristi.Location = New System.Drawing.Point(79, 17)
        Me.cePologSeKoristi.Name = "cePologSeKoristi"
        Me.cePologSeKoristi.Properties.Caption = "cePologSeKoristi"
        Me.cePologSeKoristi.Size = New System.Drawing.Size(217, 20)
        Me.cePologSeKoristi.TabIndex = 4
        '
        'txtFooter
        '
        Me.txtFooter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFooter.EditValue = ""
        Me.txtFooter.EnterMoveNextControl = True
        Me.txtFooter.Location = New System.Drawing.Point(406, 229)
        Me.txtFooter.Name = "txtFooter"
        Me.txtFooter.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFooter.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFooter.Properties.MaxLength = 1000
        Me.txtFooter.Size = New System.Drawing.Size(215, 96)
        Me.txtFooter.TabIndex = 3
        Me.txtFooter.Visible = False
        '
        'txtHeader
        '
        Me.txtHeader.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHeader.EnterMoveNextControl = True
        Me.txtHeader.Location = New System.Drawing.Point(406, 147)
        Me.txtHeader.Name = "txtHeader"
        Me.txtHeader.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtHeader.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtHeader.Properties.MaxLength = 1000
        Me.txtHeader.Size = New System.Drawing.Size(215, 76)
        Me.txtHeader.TabIndex = 1
        Me.txtHeader.Visible = False
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Skladišta"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Primjer d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Skladišta"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Skladišta"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Skladišta"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Skladišta"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GControl
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'SkladForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTip)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("SkladForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(760, 570)
        Me.Name = "SkladForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SkladForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.txtObracunNabavkeP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObracunNabavkeR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaloP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkalkPorezProizvodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNazivSkladista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkalkPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUlazniPDVUvoz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUlazniPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSmanjenjeVrijednosti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPovecanjeVrijednosti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosSirovina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProizvUToku.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPDVAvansi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPDVInterni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPDVGotPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPDVNegotPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPDVGotNEPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPDVNegotNEPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceWeb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVlastitiTrosak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTrosarina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBlagajna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaloR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInternaPotrosnjaP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInternaPotrosnjaR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManjkoviP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManjkoviR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtViskoviP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtViskoviR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRealizacijaP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRealizacijaR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNabavnaP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNabavnaR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarzaP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarzaR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTP3.ResumeLayout(False)
        Me.xTP3.PerformLayout()
        CType(Me.LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFakturaFormula.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSud.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPIB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJIB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRacun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBanka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRTF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDirektor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWWW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdresa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZIP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTP4.ResumeLayout(False)
        Me.xTP4.PerformLayout()
        CType(Me.txtVisinaFooter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVisinaHeadera.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgFooter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgHeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTP5.ResumeLayout(False)
        CType(Me.GCprava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewPrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepItemImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTP6.ResumeLayout(False)
        Me.xTP6.PerformLayout()
        CType(Me.ceSmjenaNaNivouProdavnice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPromoKonto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPromoPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVagaZnak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosZaAkcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartnerZaBodove.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKuponZaBodove.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKuponZaAkcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosPologa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePologSeKoristi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
