Imports LineWin
Partial Class MojaFirmaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MojaFirmaForm))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pnl = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtNazivFirme = New DevExpress.XtraEditors.TextEdit()
        Me.GrupaZaokruzivanje = New DevExpress.XtraEditors.GroupControl()
        Me.spinKolicina = New DevExpress.XtraEditors.SpinEdit()
        Me.spinCijena = New DevExpress.XtraEditors.SpinEdit()
        Me.spinNC = New DevExpress.XtraEditors.SpinEdit()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.lblCijena = New DevExpress.XtraEditors.LabelControl()
        Me.lblNC = New DevExpress.XtraEditors.LabelControl()
        Me.txtFakturaFormula = New DevExpress.XtraEditors.TextEdit()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.GrupaPredracunTekst = New DevExpress.XtraEditors.GroupControl()
        Me.rgPredracunTekst = New DevExpress.XtraEditors.RadioGroup()
        Me.GrupaFakturaTekst = New DevExpress.XtraEditors.GroupControl()
        Me.rgFakturaTekst = New DevExpress.XtraEditors.RadioGroup()
        Me.GrupaObracunPlata = New DevExpress.XtraEditors.GroupControl()
        Me.lblBrojRadnihSati = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojRadnihSati = New DevExpress.XtraEditors.TextEdit()
        Me.rgObracunPlate = New DevExpress.XtraEditors.RadioGroup()
        Me.txtLyonessToken = New DevExpress.XtraEditors.TextEdit()
        Me.txtLyonessSecret = New DevExpress.XtraEditors.TextEdit()
        Me.cboPracenjeRokova = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtLyoness = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpValuta = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtRTF = New DevExpress.XtraEditors.MemoEdit()
        Me.txtStatistika = New DevExpress.XtraEditors.TextEdit()
        Me.txtSUD = New DevExpress.XtraEditors.TextEdit()
        Me.txtPDV = New DevExpress.XtraEditors.TextEdit()
        Me.txtJIB = New DevExpress.XtraEditors.TextEdit()
        Me.txtDirektor = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtWWW = New DevExpress.XtraEditors.TextEdit()
        Me.txtFax = New DevExpress.XtraEditors.TextEdit()
        Me.txtTelefon = New DevExpress.XtraEditors.TextEdit()
        Me.txtDrzava = New DevExpress.XtraEditors.TextEdit()
        Me.txtZip = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpGrad = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtAdresa = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpDobavPrelazni = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpKupacPrelazni = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtEMIKonta = New DevExpress.XtraEditors.TextEdit()
        Me.txtRacun = New DevExpress.XtraEditors.TextEdit()
        Me.txtBanka = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpDobStr = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpDobBH = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtInicDPOPred = New DevExpress.XtraEditors.TextEdit()
        Me.txtInicDPO = New DevExpress.XtraEditors.TextEdit()
        Me.lbnGenerickiPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtGenerickiPartner = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpIzlazniPDV = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpKupacFizickoStr = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpKupacFizickoBH = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpKupacPravnoStr = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpKupacPravnoBH = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpUslugaIR = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpUslugaLozUlje = New DevExpress.XtraEditors.LookUpEdit()
        Me.ComboHladjenjeVrstaCijene = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LookUpUslugaHladjenje = New DevExpress.XtraEditors.LookUpEdit()
        Me.ComboGrijanjeVrstaCijene = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LookUpUslugaGrijanje = New DevExpress.XtraEditors.LookUpEdit()
        Me.ComboToplaVodaVrstaCijene = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LookUpUslugaToplaVoda = New DevExpress.XtraEditors.LookUpEdit()
        Me.ComboPlinVrstaCijene = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LookUpUslugaPlin = New DevExpress.XtraEditors.LookUpEdit()
        Me.ComboVodaVrstaCijene = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LookUpUslugaVoda = New DevExpress.XtraEditors.LookUpEdit()
        Me.ComboStrujaVrstaCijene = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LookUpUslugaStruja = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpUslugaRezijskitroskovi = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpUslugaProstor = New DevExpress.XtraEditors.LookUpEdit()
        Me.ceZatvaranjeHronoloski = New DevExpress.XtraEditors.CheckEdit()
        Me.cboImgExtenzije = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LookUpVrstaFirme = New DevExpress.XtraEditors.LookUpEdit()
        Me.ceUSistemuPDV = New DevExpress.XtraEditors.CheckEdit()
        Me.txtVisinaFooter = New DevExpress.XtraEditors.TextEdit()
        Me.txtVisinaHeader = New DevExpress.XtraEditors.TextEdit()
        Me.ceDatumNaDokumentima = New DevExpress.XtraEditors.CheckEdit()
        Me.ceNaloziSePrintaju = New DevExpress.XtraEditors.CheckEdit()
        Me.PictureFooter = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureHeader = New DevExpress.XtraEditors.PictureEdit()
        Me.bntManager = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutOsnovni = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblGrad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDrzava = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblTelefon = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblWWW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblZip = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAdresa = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblFax = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblEmail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblJIB = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPDV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblStatistika = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRTF = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSUD = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDirektor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDomVal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblLyoness = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPracenjeRokova = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblLyonessSecret = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblLyonessToken = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutParametri = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.grpFakturaTekst = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grpPredracunTekst = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblFakturaFormula = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grpZaokruzivanje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.grpObracunPlata = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutSlike = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.imgFooter = New DevExpress.XtraLayout.LayoutControlItem()
        Me.imgHeader = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblNaloziSePrintaju = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDatumNaDokumentima = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lblVisinaHeader = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblVisinaFooter = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUSistemuPDV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblVrstaFirme = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblImgExtenzije = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblZatvaranjeHronoloski = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutFinansije = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblKupacPravnoBH = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKupacPravnoStr = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKupacFizickoBH = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKupacFizickoStr = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblIzlazniPDV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbnGenerickiPartnerA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblGenerickiPartnerMaloprodaje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lblInicDPO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblInicDPOPred = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDobPravnoBH = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDobPravnoStr = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBanka = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRacun = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblEMIKonta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKontoKupacPrelazni = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKontoDobavPrelazni = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutNekretnine = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblUslugaprostor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUslugaRezijskiTroskovi = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUslugaStruja = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblStrujaVC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUslugaVoda = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblVodaVC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUslugaPlin = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPlinVC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUslugaToplaVoda = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblToplaVodaVC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUslugaGrijanje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblGrijanjeVC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUslugaHladjenje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblHladjenjeVC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUslugaLozUlje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUslugaIR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutBuild = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblbtnManager = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblNazivFirme = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnGodine = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtNazivFirme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupaZaokruzivanje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrupaZaokruzivanje.SuspendLayout()
        CType(Me.spinKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFakturaFormula.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupaPredracunTekst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrupaPredracunTekst.SuspendLayout()
        CType(Me.rgPredracunTekst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupaFakturaTekst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrupaFakturaTekst.SuspendLayout()
        CType(Me.rgFakturaTekst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupaObracunPlata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrupaObracunPlata.SuspendLayout()
        CType(Me.txtBrojRadnihSati.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgObracunPlate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLyonessToken.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLyonessSecret.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPracenjeRokova.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLyoness.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpValuta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRTF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatistika.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSUD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDirektor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWWW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDrzava.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdresa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDobavPrelazni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpKupacPrelazni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEMIKonta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRacun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBanka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDobStr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDobBH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInicDPOPred.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInicDPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGenerickiPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpIzlazniPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpKupacFizickoStr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpKupacFizickoBH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpKupacPravnoStr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpKupacPravnoBH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpUslugaIR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpUslugaLozUlje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboHladjenjeVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpUslugaHladjenje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboGrijanjeVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpUslugaGrijanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboToplaVodaVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpUslugaToplaVoda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboPlinVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpUslugaPlin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboVodaVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpUslugaVoda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboStrujaVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpUslugaStruja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpUslugaRezijskitroskovi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpUslugaProstor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceZatvaranjeHronoloski.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboImgExtenzije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpVrstaFirme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUSistemuPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVisinaFooter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVisinaHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDatumNaDokumentima.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNaloziSePrintaju.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureFooter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutOsnovni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGrad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDrzava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTelefon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWWW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStatistika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRTF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSUD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDirektor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDomVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLyoness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPracenjeRokova, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLyonessSecret, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLyonessToken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutParametri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpFakturaTekst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpPredracunTekst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFakturaFormula, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpZaokruzivanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpObracunPlata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutSlike, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNaloziSePrintaju, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDatumNaDokumentima, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVisinaHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVisinaFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUSistemuPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVrstaFirme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblImgExtenzije, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZatvaranjeHronoloski, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutFinansije, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKupacPravnoBH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKupacPravnoStr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKupacFizickoBH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKupacFizickoStr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIzlazniPDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbnGenerickiPartnerA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGenerickiPartnerMaloprodaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInicDPO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInicDPOPred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDobPravnoBH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDobPravnoStr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBanka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRacun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEMIKonta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKontoKupacPrelazni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKontoDobavPrelazni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutNekretnine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUslugaprostor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUslugaRezijskiTroskovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUslugaStruja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStrujaVC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUslugaVoda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVodaVC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUslugaPlin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPlinVC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUslugaToplaVoda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblToplaVodaVC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUslugaGrijanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGrijanjeVC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUslugaHladjenje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHladjenjeVC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUslugaLozUlje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUslugaIR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutBuild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblbtnManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNazivFirme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'btnIzlaz
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(680, 512)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "Izlaz"
        'btnSnimi
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(680, 472)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 6
        Me.btnSnimi.Text = "snimi"
        'lblTIP
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(788, 80)
        Me.lblTIP.TabIndex = 8
        Me.lblTIP.Text = "lblTIP"
        'PictureEdit1
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(712, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 9
        'pnl
        Me.pnl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnl.Controls.Add(Me.LayoutControl1)
        Me.pnl.Location = New System.Drawing.Point(0, 79)
        Me.pnl.Name = "pnl"
        Me.pnl.Size = New System.Drawing.Size(674, 474)
        Me.pnl.TabIndex = 10
        'LayoutControl1
        Me.LayoutControl1.Controls.Add(Me.txtNazivFirme)
        Me.LayoutControl1.Controls.Add(Me.txtLyonessToken)
        Me.LayoutControl1.Controls.Add(Me.txtLyonessSecret)
        Me.LayoutControl1.Controls.Add(Me.cboPracenjeRokova)
        Me.LayoutControl1.Controls.Add(Me.txtLyoness)
        Me.LayoutControl1.Controls.Add(Me.LookUpValuta)
        Me.LayoutControl1.Controls.Add(Me.txtRTF)
        Me.LayoutControl1.Controls.Add(Me.txtStatistika)
        Me.LayoutControl1.Controls.Add(Me.txtSUD)
        Me.LayoutControl1.Controls.Add(Me.txtPDV)
        Me.LayoutControl1.Controls.Add(Me.txtJIB)
        Me.LayoutControl1.Controls.Add(Me.txtDirektor)
        Me.LayoutControl1.Controls.Add(Me.txtEmail)
        Me.LayoutControl1.Controls.Add(Me.txtWWW)
        Me.LayoutControl1.Controls.Add(Me.txtFax)
        Me.LayoutControl1.Controls.Add(Me.txtTelefon)
        Me.LayoutControl1.Controls.Add(Me.txtDrzava)
        Me.LayoutControl1.Controls.Add(Me.txtZip)
        Me.LayoutControl1.Controls.Add(Me.LookUpGrad)
        Me.LayoutControl1.Controls.Add(Me.txtAdresa)
        Me.LayoutControl1.Controls.Add(Me.GrupaZaokruzivanje)
        Me.LayoutControl1.Controls.Add(Me.txtFakturaFormula)
        Me.LayoutControl1.Controls.Add(Me.GrupaPredracunTekst)
        Me.LayoutControl1.Controls.Add(Me.GrupaFakturaTekst)
        Me.LayoutControl1.Controls.Add(Me.GrupaObracunPlata)
        Me.LayoutControl1.Controls.Add(Me.LookUpDobavPrelazni)
        Me.LayoutControl1.Controls.Add(Me.LookUpKupacPrelazni)
        Me.LayoutControl1.Controls.Add(Me.txtEMIKonta)
        Me.LayoutControl1.Controls.Add(Me.txtRacun)
        Me.LayoutControl1.Controls.Add(Me.txtBanka)
        Me.LayoutControl1.Controls.Add(Me.LookUpDobStr)
        Me.LayoutControl1.Controls.Add(Me.LookUpDobBH)
        Me.LayoutControl1.Controls.Add(Me.txtInicDPOPred)
        Me.LayoutControl1.Controls.Add(Me.txtInicDPO)
        Me.LayoutControl1.Controls.Add(Me.lbnGenerickiPartner)
        Me.LayoutControl1.Controls.Add(Me.txtGenerickiPartner)
        Me.LayoutControl1.Controls.Add(Me.LookUpIzlazniPDV)
        Me.LayoutControl1.Controls.Add(Me.LookUpKupacFizickoStr)
        Me.LayoutControl1.Controls.Add(Me.LookUpKupacFizickoBH)
        Me.LayoutControl1.Controls.Add(Me.LookUpKupacPravnoStr)
        Me.LayoutControl1.Controls.Add(Me.LookUpKupacPravnoBH)
        Me.LayoutControl1.Controls.Add(Me.LookUpUslugaIR)
        Me.LayoutControl1.Controls.Add(Me.LookUpUslugaLozUlje)
        Me.LayoutControl1.Controls.Add(Me.ComboHladjenjeVrstaCijene)
        Me.LayoutControl1.Controls.Add(Me.LookUpUslugaHladjenje)
        Me.LayoutControl1.Controls.Add(Me.ComboGrijanjeVrstaCijene)
        Me.LayoutControl1.Controls.Add(Me.LookUpUslugaGrijanje)
        Me.LayoutControl1.Controls.Add(Me.ComboToplaVodaVrstaCijene)
        Me.LayoutControl1.Controls.Add(Me.LookUpUslugaToplaVoda)
        Me.LayoutControl1.Controls.Add(Me.ComboPlinVrstaCijene)
        Me.LayoutControl1.Controls.Add(Me.LookUpUslugaPlin)
        Me.LayoutControl1.Controls.Add(Me.ComboVodaVrstaCijene)
        Me.LayoutControl1.Controls.Add(Me.LookUpUslugaVoda)
        Me.LayoutControl1.Controls.Add(Me.ComboStrujaVrstaCijene)
        Me.LayoutControl1.Controls.Add(Me.LookUpUslugaStruja)
        Me.LayoutControl1.Controls.Add(Me.LookUpUslugaRezijskitroskovi)
        Me.LayoutControl1.Controls.Add(Me.LookUpUslugaProstor)
        Me.LayoutControl1.Controls.Add(Me.ceZatvaranjeHronoloski)
        Me.LayoutControl1.Controls.Add(Me.cboImgExtenzije)
        Me.LayoutControl1.Controls.Add(Me.LookUpVrstaFirme)
        Me.LayoutControl1.Controls.Add(Me.ceUSistemuPDV)
        Me.LayoutControl1.Controls.Add(Me.txtVisinaFooter)
        Me.LayoutControl1.Controls.Add(Me.txtVisinaHeader)
        Me.LayoutControl1.Controls.Add(Me.ceDatumNaDokumentima)
        Me.LayoutControl1.Controls.Add(Me.ceNaloziSePrintaju)
        Me.LayoutControl1.Controls.Add(Me.PictureFooter)
        Me.LayoutControl1.Controls.Add(Me.PictureHeader)
        Me.LayoutControl1.Controls.Add(Me.bntManager)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(709, 367, 250, 350)
        Me.LayoutControl1.OptionsFocus.AllowFocusTabbedGroups = False
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(674, 474)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        'txtNazivFirme
        Me.txtNazivFirme.EnterMoveNextControl = True
        Me.txtNazivFirme.Location = New System.Drawing.Point(163, 12)
        Me.txtNazivFirme.Name = "txtNazivFirme"
        Me.txtNazivFirme.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNazivFirme.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNazivFirme.Size = New System.Drawing.Size(499, 20)
        Me.txtNazivFirme.StyleController = Me.LayoutControl1
        Me.txtNazivFirme.TabIndex = 0
        'GrupaZaokruzivanje
        Me.GrupaZaokruzivanje.Controls.Add(Me.spinKolicina)
        Me.GrupaZaokruzivanje.Controls.Add(Me.spinCijena)
        Me.GrupaZaokruzivanje.Controls.Add(Me.spinNC)
        Me.GrupaZaokruzivanje.Controls.Add(Me.lblKolicina)
        Me.GrupaZaokruzivanje.Controls.Add(Me.lblCijena)
        Me.GrupaZaokruzivanje.Controls.Add(Me.lblNC)
        Me.GrupaZaokruzivanje.Location = New System.Drawing.Point(24, 300)
        Me.GrupaZaokruzivanje.Name = "GrupaZaokruzivanje"
        Me.GrupaZaokruzivanje.Size = New System.Drawing.Size(626, 78)
        Me.GrupaZaokruzivanje.TabIndex = 1
        Me.GrupaZaokruzivanje.Text = "GrupaZaokruzivanje"
        'spinKolicina
        Me.spinKolicina.EditValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.spinKolicina.EnterMoveNextControl = True
        Me.spinKolicina.Location = New System.Drawing.Point(175, 44)
        Me.spinKolicina.Name = "spinKolicina"
        Me.spinKolicina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinKolicina.Properties.IsFloatValue = False
        Me.spinKolicina.Properties.Mask.EditMask = "N00"
        Me.spinKolicina.Properties.MaxValue = New Decimal(New Integer() {6, 0, 0, 0})
        Me.spinKolicina.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.spinKolicina.Size = New System.Drawing.Size(79, 20)
        Me.spinKolicina.TabIndex = 8
        'spinCijena
        Me.spinCijena.EditValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.spinCijena.EnterMoveNextControl = True
        Me.spinCijena.Location = New System.Drawing.Point(90, 44)
        Me.spinCijena.Name = "spinCijena"
        Me.spinCijena.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinCijena.Properties.IsFloatValue = False
        Me.spinCijena.Properties.Mask.EditMask = "N00"
        Me.spinCijena.Properties.MaxValue = New Decimal(New Integer() {6, 0, 0, 0})
        Me.spinCijena.Size = New System.Drawing.Size(79, 20)
        Me.spinCijena.TabIndex = 7
        'spinNC
        Me.spinNC.EditValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.spinNC.EnterMoveNextControl = True
        Me.spinNC.Location = New System.Drawing.Point(5, 44)
        Me.spinNC.Name = "spinNC"
        Me.spinNC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinNC.Properties.IsFloatValue = False
        Me.spinNC.Properties.Mask.EditMask = "N00"
        Me.spinNC.Properties.MaxValue = New Decimal(New Integer() {8, 0, 0, 0})
        Me.spinNC.Size = New System.Drawing.Size(79, 20)
        Me.spinNC.TabIndex = 6
        'lblKolicina
        Me.lblKolicina.Location = New System.Drawing.Point(183, 27)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(45, 13)
        Me.lblKolicina.TabIndex = 5
        Me.lblKolicina.Text = "lblKolicina"
        'lblCijena
        Me.lblCijena.Location = New System.Drawing.Point(95, 27)
        Me.lblCijena.Name = "lblCijena"
        Me.lblCijena.Size = New System.Drawing.Size(40, 13)
        Me.lblCijena.TabIndex = 4
        Me.lblCijena.Text = "lblCijena"
        'lblNC
        Me.lblNC.Location = New System.Drawing.Point(7, 27)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Size = New System.Drawing.Size(24, 13)
        Me.lblNC.TabIndex = 3
        Me.lblNC.Text = "lblNC"
        'txtFakturaFormula
        Me.txtFakturaFormula.Location = New System.Drawing.Point(175, 270)
        Me.txtFakturaFormula.Name = "txtFakturaFormula"
        Me.txtFakturaFormula.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFakturaFormula.Size = New System.Drawing.Size(475, 20)
        Me.txtFakturaFormula.StyleController = Me.LayoutControl1
        SuperToolTip1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        ToolTipTitleItem1.Text = "Formula za kreiranje brojčanika na fakturama."
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = resources.GetString("ToolTipItem1.Text")
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "Za neke dodatne primjere pravljenja provjerite našu web stranicu http://www.firma.example"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.txtFakturaFormula.SuperTip = SuperToolTip1
        Me.txtFakturaFormula.TabIndex = 1
        Me.txtFakturaFormula.ToolTipController = Me.ToolTipController1
        'ToolTipController1
        Me.ToolTipController1.AllowHtmlText = True
        Me.ToolTipController1.AutoPopDelay = 15000
        Me.ToolTipController1.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.ToolTipController1.Rounded = True
        Me.ToolTipController1.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        'GrupaPredracunTekst
        Me.GrupaPredracunTekst.Controls.Add(Me.rgPredracunTekst)
        Me.GrupaPredracunTekst.Location = New System.Drawing.Point(323, 217)
        Me.GrupaPredracunTekst.Name = "GrupaPredracunTekst"
        Me.GrupaPredracunTekst.Size = New System.Drawing.Size(327, 49)
        Me.GrupaPredracunTekst.TabIndex = 1
        Me.GrupaPredracunTekst.Text = "GrupaPredracunTekst"
        'rgPredracunTekst
        Me.rgPredracunTekst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgPredracunTekst.EditValue = 1524
        Me.rgPredracunTekst.Location = New System.Drawing.Point(2, 22)
        Me.rgPredracunTekst.Name = "rgPredracunTekst"
        Me.rgPredracunTekst.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgPredracunTekst.Properties.Appearance.Options.UseBackColor = True
        Me.rgPredracunTekst.Properties.Columns = 2
        Me.rgPredracunTekst.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1524, ""), New DevExpress.XtraEditors.Controls.RadioGroupItem(1523, "")})
        Me.rgPredracunTekst.Size = New System.Drawing.Size(323, 25)
        Me.rgPredracunTekst.TabIndex = 0
        'GrupaFakturaTekst
        Me.GrupaFakturaTekst.Controls.Add(Me.rgFakturaTekst)
        Me.GrupaFakturaTekst.Location = New System.Drawing.Point(24, 217)
        Me.GrupaFakturaTekst.Name = "GrupaFakturaTekst"
        Me.GrupaFakturaTekst.Size = New System.Drawing.Size(289, 49)
        Me.GrupaFakturaTekst.TabIndex = 1
        Me.GrupaFakturaTekst.Text = "GrupaFakturaTekst"
        'rgFakturaTekst
        Me.rgFakturaTekst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgFakturaTekst.EditValue = 1203
        Me.rgFakturaTekst.Location = New System.Drawing.Point(2, 22)
        Me.rgFakturaTekst.Name = "rgFakturaTekst"
        Me.rgFakturaTekst.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgFakturaTekst.Properties.Appearance.Options.UseBackColor = True
        Me.rgFakturaTekst.Properties.Columns = 2
        Me.rgFakturaTekst.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1203, ""), New DevExpress.XtraEditors.Controls.RadioGroupItem(1522, "")})
        Me.rgFakturaTekst.Size = New System.Drawing.Size(285, 25)
        Me.rgFakturaTekst.TabIndex = 0
        'GrupaObracunPlata
        Me.GrupaObracunPlata.Controls.Add(Me.lblBrojRadnihSati)
        Me.GrupaObracunPlata.Controls.Add(Me.txtBrojRadnihSati)
        Me.GrupaObracunPlata.Controls.Add(Me.rgObracunPlate)
        Me.GrupaObracunPlata.Location = New System.Drawing.Point(24, 74)
        Me.GrupaObracunPlata.Name = "GrupaObracunPlata"
        Me.GrupaObracunPlata.Size = New System.Drawing.Size(620, 133)
        Me.GrupaObracunPlata.TabIndex = 1
        Me.GrupaObracunPlata.Text = "GrupaObracunPlata"
        'lblBrojRadnihSati
        Me.lblBrojRadnihSati.Location = New System.Drawing.Point(5, 56)
        Me.lblBrojRadnihSati.Name = "lblBrojRadnihSati"
        Me.lblBrojRadnihSati.Size = New System.Drawing.Size(80, 13)
        Me.lblBrojRadnihSati.TabIndex = 2
        Me.lblBrojRadnihSati.Text = "lblBrojRadnihSati"
        'txtBrojRadnihSati
        Me.txtBrojRadnihSati.EditValue = ""
        Me.txtBrojRadnihSati.EnterMoveNextControl = True
        Me.txtBrojRadnihSati.Location = New System.Drawing.Point(112, 51)
        Me.txtBrojRadnihSati.Name = "txtBrojRadnihSati"
        Me.txtBrojRadnihSati.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBrojRadnihSati.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBrojRadnihSati.Size = New System.Drawing.Size(64, 20)
        Me.txtBrojRadnihSati.TabIndex = 1
        'rgObracunPlate
        Me.rgObracunPlate.Dock = System.Windows.Forms.DockStyle.Top
        Me.rgObracunPlate.EditValue = 0
        Me.rgObracunPlate.Location = New System.Drawing.Point(2, 22)
        Me.rgObracunPlate.Name = "rgObracunPlate"
        Me.rgObracunPlate.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgObracunPlate.Properties.Appearance.Options.UseBackColor = True
        Me.rgObracunPlate.Properties.Columns = 2
        Me.rgObracunPlate.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, ""), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "")})
        Me.rgObracunPlate.Size = New System.Drawing.Size(616, 23)
        Me.rgObracunPlate.TabIndex = 0
        'txtLyonessToken
        Me.txtLyonessToken.EnterMoveNextControl = True
        Me.txtLyonessToken.Location = New System.Drawing.Point(492, 260)
        Me.txtLyonessToken.Name = "txtLyonessToken"
        Me.txtLyonessToken.Size = New System.Drawing.Size(158, 20)
        Me.txtLyonessToken.StyleController = Me.LayoutControl1
        Me.txtLyonessToken.TabIndex = 18
        'txtLyonessSecret
        Me.txtLyonessSecret.EnterMoveNextControl = True
        Me.txtLyonessSecret.Location = New System.Drawing.Point(175, 260)
        Me.txtLyonessSecret.Name = "txtLyonessSecret"
        Me.txtLyonessSecret.Size = New System.Drawing.Size(154, 20)
        Me.txtLyonessSecret.StyleController = Me.LayoutControl1
        Me.txtLyonessSecret.TabIndex = 17
        'cboPracenjeRokova
        Me.cboPracenjeRokova.EnterMoveNextControl = True
        Me.cboPracenjeRokova.Location = New System.Drawing.Point(492, 236)
        Me.cboPracenjeRokova.Name = "cboPracenjeRokova"
        Me.cboPracenjeRokova.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboPracenjeRokova.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboPracenjeRokova.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPracenjeRokova.Properties.DropDownRows = 5
        Me.cboPracenjeRokova.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPracenjeRokova.Size = New System.Drawing.Size(158, 20)
        Me.cboPracenjeRokova.StyleController = Me.LayoutControl1
        Me.cboPracenjeRokova.TabIndex = 16
        'txtLyoness
        Me.txtLyoness.EnterMoveNextControl = True
        Me.txtLyoness.Location = New System.Drawing.Point(175, 236)
        Me.txtLyoness.Name = "txtLyoness"
        Me.txtLyoness.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtLyoness.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLyoness.Size = New System.Drawing.Size(154, 20)
        Me.txtLyoness.StyleController = Me.LayoutControl1
        Me.txtLyoness.TabIndex = 15
        'LookUpValuta
        Me.LookUpValuta.Location = New System.Drawing.Point(175, 164)
        Me.LookUpValuta.Name = "LookUpValuta"
        Me.LookUpValuta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpValuta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpValuta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpValuta.Properties.NullText = ""
        Me.LookUpValuta.Properties.ShowFooter = False
        Me.LookUpValuta.Properties.ShowHeader = False
        Me.LookUpValuta.Size = New System.Drawing.Size(155, 20)
        Me.LookUpValuta.StyleController = Me.LayoutControl1
        Me.LookUpValuta.TabIndex = 9
        'txtRTF
        Me.txtRTF.EnterMoveNextControl = True
        Me.txtRTF.Location = New System.Drawing.Point(175, 284)
        Me.txtRTF.Name = "txtRTF"
        Me.txtRTF.Properties.AcceptsTab = True
        Me.txtRTF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRTF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRTF.Size = New System.Drawing.Size(475, 166)
        Me.txtRTF.StyleController = Me.LayoutControl1
        Me.txtRTF.TabIndex = 19
        'txtStatistika
        Me.txtStatistika.EnterMoveNextControl = True
        Me.txtStatistika.Location = New System.Drawing.Point(492, 212)
        Me.txtStatistika.Name = "txtStatistika"
        Me.txtStatistika.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtStatistika.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtStatistika.Size = New System.Drawing.Size(158, 20)
        Me.txtStatistika.StyleController = Me.LayoutControl1
        Me.txtStatistika.TabIndex = 14
        'txtSUD
        Me.txtSUD.EnterMoveNextControl = True
        Me.txtSUD.Location = New System.Drawing.Point(175, 212)
        Me.txtSUD.Name = "txtSUD"
        Me.txtSUD.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSUD.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSUD.Size = New System.Drawing.Size(154, 20)
        Me.txtSUD.StyleController = Me.LayoutControl1
        Me.txtSUD.TabIndex = 13
        'txtPDV
        Me.txtPDV.EnterMoveNextControl = True
        Me.txtPDV.Location = New System.Drawing.Point(493, 188)
        Me.txtPDV.Name = "txtPDV"
        Me.txtPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPDV.Size = New System.Drawing.Size(157, 20)
        Me.txtPDV.StyleController = Me.LayoutControl1
        Me.txtPDV.TabIndex = 12
        'txtJIB
        Me.txtJIB.EnterMoveNextControl = True
        Me.txtJIB.Location = New System.Drawing.Point(175, 188)
        Me.txtJIB.Name = "txtJIB"
        Me.txtJIB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtJIB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtJIB.Size = New System.Drawing.Size(155, 20)
        Me.txtJIB.StyleController = Me.LayoutControl1
        Me.txtJIB.TabIndex = 11
        'txtDirektor
        Me.txtDirektor.EnterMoveNextControl = True
        Me.txtDirektor.Location = New System.Drawing.Point(493, 164)
        Me.txtDirektor.Name = "txtDirektor"
        Me.txtDirektor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDirektor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDirektor.Size = New System.Drawing.Size(157, 20)
        Me.txtDirektor.StyleController = Me.LayoutControl1
        Me.txtDirektor.TabIndex = 10
        'txtEmail
        Me.txtEmail.EnterMoveNextControl = True
        Me.txtEmail.Location = New System.Drawing.Point(493, 140)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtEmail.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtEmail.Size = New System.Drawing.Size(157, 20)
        Me.txtEmail.StyleController = Me.LayoutControl1
        Me.txtEmail.TabIndex = 8
        'txtWWW
        Me.txtWWW.EnterMoveNextControl = True
        Me.txtWWW.Location = New System.Drawing.Point(175, 140)
        Me.txtWWW.Name = "txtWWW"
        Me.txtWWW.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtWWW.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtWWW.Size = New System.Drawing.Size(155, 20)
        Me.txtWWW.StyleController = Me.LayoutControl1
        Me.txtWWW.TabIndex = 7
        'txtFax
        Me.txtFax.EnterMoveNextControl = True
        Me.txtFax.Location = New System.Drawing.Point(493, 116)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFax.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFax.Size = New System.Drawing.Size(157, 20)
        Me.txtFax.StyleController = Me.LayoutControl1
        Me.txtFax.TabIndex = 6
        'txtTelefon
        Me.txtTelefon.EnterMoveNextControl = True
        Me.txtTelefon.Location = New System.Drawing.Point(175, 116)
        Me.txtTelefon.Name = "txtTelefon"
        Me.txtTelefon.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTelefon.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTelefon.Size = New System.Drawing.Size(155, 20)
        Me.txtTelefon.StyleController = Me.LayoutControl1
        Me.txtTelefon.TabIndex = 5
        'txtDrzava
        Me.txtDrzava.Enabled = False
        Me.txtDrzava.Location = New System.Drawing.Point(493, 68)
        Me.txtDrzava.Name = "txtDrzava"
        Me.txtDrzava.Properties.ReadOnly = True
        Me.txtDrzava.Size = New System.Drawing.Size(157, 20)
        Me.txtDrzava.StyleController = Me.LayoutControl1
        Me.txtDrzava.TabIndex = 1
        Me.txtDrzava.TabStop = False
        'txtZip
        Me.txtZip.EnterMoveNextControl = True
        Me.txtZip.Location = New System.Drawing.Point(493, 92)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtZip.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtZip.Size = New System.Drawing.Size(157, 20)
        Me.txtZip.StyleController = Me.LayoutControl1
        Me.txtZip.TabIndex = 4
        'LookUpGrad
        Me.LookUpGrad.EnterMoveNextControl = True
        Me.LookUpGrad.Location = New System.Drawing.Point(175, 68)
        Me.LookUpGrad.Name = "LookUpGrad"
        Me.LookUpGrad.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpGrad.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpGrad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpGrad.Properties.ImmediatePopup = True
        Me.LookUpGrad.Properties.NullText = ""
        Me.LookUpGrad.Properties.ShowFooter = False
        Me.LookUpGrad.Properties.ShowHeader = False
        Me.LookUpGrad.Size = New System.Drawing.Size(155, 20)
        Me.LookUpGrad.StyleController = Me.LayoutControl1
        Me.LookUpGrad.TabIndex = 2
        'txtAdresa
        Me.txtAdresa.EnterMoveNextControl = True
        Me.txtAdresa.Location = New System.Drawing.Point(175, 92)
        Me.txtAdresa.Name = "txtAdresa"
        Me.txtAdresa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtAdresa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAdresa.Size = New System.Drawing.Size(155, 20)
        Me.txtAdresa.StyleController = Me.LayoutControl1
        Me.txtAdresa.TabIndex = 3
        'LookUpDobavPrelazni
        Me.LookUpDobavPrelazni.EnterMoveNextControl = True
        Me.LookUpDobavPrelazni.Location = New System.Drawing.Point(175, 260)
        Me.LookUpDobavPrelazni.Name = "LookUpDobavPrelazni"
        Me.LookUpDobavPrelazni.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpDobavPrelazni.Properties.ImmediatePopup = True
        Me.LookUpDobavPrelazni.Properties.NullText = ""
        Me.LookUpDobavPrelazni.Properties.ShowFooter = False
        Me.LookUpDobavPrelazni.Properties.ShowHeader = False
        Me.LookUpDobavPrelazni.Size = New System.Drawing.Size(475, 20)
        Me.LookUpDobavPrelazni.StyleController = Me.LayoutControl1
        Me.LookUpDobavPrelazni.TabIndex = 1
        'LookUpKupacPrelazni
        Me.LookUpKupacPrelazni.EnterMoveNextControl = True
        Me.LookUpKupacPrelazni.Location = New System.Drawing.Point(175, 236)
        Me.LookUpKupacPrelazni.Name = "LookUpKupacPrelazni"
        Me.LookUpKupacPrelazni.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpKupacPrelazni.Properties.ImmediatePopup = True
        Me.LookUpKupacPrelazni.Properties.NullText = ""
        Me.LookUpKupacPrelazni.Properties.ShowFooter = False
        Me.LookUpKupacPrelazni.Properties.ShowHeader = False
        Me.LookUpKupacPrelazni.Size = New System.Drawing.Size(475, 20)
        Me.LookUpKupacPrelazni.StyleController = Me.LayoutControl1
        Me.LookUpKupacPrelazni.TabIndex = 1
        'txtEMIKonta
        Me.txtEMIKonta.EnterMoveNextControl = True
        Me.txtEMIKonta.Location = New System.Drawing.Point(175, 404)
        Me.txtEMIKonta.Name = "txtEMIKonta"
        Me.txtEMIKonta.Size = New System.Drawing.Size(160, 20)
        Me.txtEMIKonta.StyleController = Me.LayoutControl1
        Me.txtEMIKonta.TabIndex = 1
        'txtRacun
        Me.txtRacun.EnterMoveNextControl = True
        Me.txtRacun.Location = New System.Drawing.Point(175, 380)
        Me.txtRacun.Name = "txtRacun"
        Me.txtRacun.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRacun.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRacun.Properties.MaxLength = 20
        Me.txtRacun.Size = New System.Drawing.Size(160, 20)
        Me.txtRacun.StyleController = Me.LayoutControl1
        Me.txtRacun.TabIndex = 1
        'txtBanka
        Me.txtBanka.EnterMoveNextControl = True
        Me.txtBanka.Location = New System.Drawing.Point(175, 356)
        Me.txtBanka.Name = "txtBanka"
        Me.txtBanka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBanka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBanka.Properties.MaxLength = 30
        Me.txtBanka.Size = New System.Drawing.Size(160, 20)
        Me.txtBanka.StyleController = Me.LayoutControl1
        Me.txtBanka.TabIndex = 1
        'LookUpDobStr
        Me.LookUpDobStr.EnterMoveNextControl = True
        Me.LookUpDobStr.Location = New System.Drawing.Point(175, 188)
        Me.LookUpDobStr.Name = "LookUpDobStr"
        Me.LookUpDobStr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpDobStr.Properties.ImmediatePopup = True
        Me.LookUpDobStr.Properties.NullText = ""
        Me.LookUpDobStr.Properties.ShowFooter = False
        Me.LookUpDobStr.Properties.ShowHeader = False
        Me.LookUpDobStr.Size = New System.Drawing.Size(475, 20)
        Me.LookUpDobStr.StyleController = Me.LayoutControl1
        Me.LookUpDobStr.TabIndex = 1
        'LookUpDobBH
        Me.LookUpDobBH.EnterMoveNextControl = True
        Me.LookUpDobBH.Location = New System.Drawing.Point(175, 164)
        Me.LookUpDobBH.Name = "LookUpDobBH"
        Me.LookUpDobBH.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpDobBH.Properties.ImmediatePopup = True
        Me.LookUpDobBH.Properties.NullText = ""
        Me.LookUpDobBH.Properties.ShowFooter = False
        Me.LookUpDobBH.Properties.ShowHeader = False
        Me.LookUpDobBH.Size = New System.Drawing.Size(475, 20)
        Me.LookUpDobBH.StyleController = Me.LayoutControl1
        Me.LookUpDobBH.TabIndex = 1
        'txtInicDPOPred
        Me.txtInicDPOPred.EnterMoveNextControl = True
        Me.txtInicDPOPred.Location = New System.Drawing.Point(175, 332)
        Me.txtInicDPOPred.Name = "txtInicDPOPred"
        Me.txtInicDPOPred.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtInicDPOPred.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtInicDPOPred.Size = New System.Drawing.Size(160, 20)
        Me.txtInicDPOPred.StyleController = Me.LayoutControl1
        Me.txtInicDPOPred.TabIndex = 1
        'txtInicDPO
        Me.txtInicDPO.EnterMoveNextControl = True
        Me.txtInicDPO.Location = New System.Drawing.Point(175, 308)
        Me.txtInicDPO.Name = "txtInicDPO"
        Me.txtInicDPO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtInicDPO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtInicDPO.Size = New System.Drawing.Size(160, 20)
        Me.txtInicDPO.StyleController = Me.LayoutControl1
        Me.txtInicDPO.TabIndex = 1
        'lbnGenerickiPartner
        Me.lbnGenerickiPartner.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnGenerickiPartner.Location = New System.Drawing.Point(339, 284)
        Me.lbnGenerickiPartner.Name = "lbnGenerickiPartner"
        Me.lbnGenerickiPartner.Size = New System.Drawing.Size(275, 13)
        Me.lbnGenerickiPartner.StyleController = Me.LayoutControl1
        Me.lbnGenerickiPartner.TabIndex = 1
        Me.lbnGenerickiPartner.Text = "lbnGenerickiPartner"
        'txtGenerickiPartner
        Me.txtGenerickiPartner.EnterMoveNextControl = True
        Me.txtGenerickiPartner.Location = New System.Drawing.Point(175, 284)
        Me.txtGenerickiPartner.Name = "txtGenerickiPartner"
        Me.txtGenerickiPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtGenerickiPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtGenerickiPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGenerickiPartner.Properties.MaxLength = 13
        Me.txtGenerickiPartner.Size = New System.Drawing.Size(160, 20)
        Me.txtGenerickiPartner.StyleController = Me.LayoutControl1
        Me.txtGenerickiPartner.TabIndex = 1
        'LookUpIzlazniPDV
        Me.LookUpIzlazniPDV.EnterMoveNextControl = True
        Me.LookUpIzlazniPDV.Location = New System.Drawing.Point(175, 212)
        Me.LookUpIzlazniPDV.Name = "LookUpIzlazniPDV"
        Me.LookUpIzlazniPDV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpIzlazniPDV.Properties.ImmediatePopup = True
        Me.LookUpIzlazniPDV.Properties.NullText = ""
        Me.LookUpIzlazniPDV.Properties.ShowFooter = False
        Me.LookUpIzlazniPDV.Properties.ShowHeader = False
        Me.LookUpIzlazniPDV.Size = New System.Drawing.Size(475, 20)
        Me.LookUpIzlazniPDV.StyleController = Me.LayoutControl1
        Me.LookUpIzlazniPDV.TabIndex = 1
        'LookUpKupacFizickoStr
        Me.LookUpKupacFizickoStr.EnterMoveNextControl = True
        Me.LookUpKupacFizickoStr.Location = New System.Drawing.Point(175, 140)
        Me.LookUpKupacFizickoStr.Name = "LookUpKupacFizickoStr"
        Me.LookUpKupacFizickoStr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpKupacFizickoStr.Properties.ImmediatePopup = True
        Me.LookUpKupacFizickoStr.Properties.NullText = ""
        Me.LookUpKupacFizickoStr.Properties.ShowFooter = False
        Me.LookUpKupacFizickoStr.Properties.ShowHeader = False
        Me.LookUpKupacFizickoStr.Size = New System.Drawing.Size(475, 20)
        Me.LookUpKupacFizickoStr.StyleController = Me.LayoutControl1
        Me.LookUpKupacFizickoStr.TabIndex = 1
        'LookUpKupacFizickoBH
        Me.LookUpKupacFizickoBH.EnterMoveNextControl = True
        Me.LookUpKupacFizickoBH.Location = New System.Drawing.Point(175, 116)
        Me.LookUpKupacFizickoBH.Name = "LookUpKupacFizickoBH"
        Me.LookUpKupacFizickoBH.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpKupacFizickoBH.Properties.ImmediatePopup = True
        Me.LookUpKupacFizickoBH.Properties.NullText = ""
        Me.LookUpKupacFizickoBH.Properties.ShowFooter = False
        Me.LookUpKupacFizickoBH.Properties.ShowHeader = False
        Me.LookUpKupacFizickoBH.Size = New System.Drawing.Size(475, 20)
        Me.LookUpKupacFizickoBH.StyleController = Me.LayoutControl1
        Me.LookUpKupacFizickoBH.TabIndex = 1
        'LookUpKupacPravnoStr
        Me.LookUpKupacPravnoStr.EnterMoveNextControl = True
        Me.LookUpKupacPravnoStr.Location = New System.Drawing.Point(175, 92)
        Me.LookUpKupacPravnoStr.Name = "LookUpKupacPravnoStr"
        Me.LookUpKupacPravnoStr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpKupacPravnoStr.Properties.ImmediatePopup = True
        Me.LookUpKupacPravnoStr.Properties.NullText = ""
        Me.LookUpKupacPravnoStr.Properties.ShowFooter = False
        Me.LookUpKupacPravnoStr.Properties.ShowHeader = False
        Me.LookUpKupacPravnoStr.Size = New System.Drawing.Size(475, 20)
        Me.LookUpKupacPravnoStr.StyleController = Me.LayoutControl1
        Me.LookUpKupacPravnoStr.TabIndex = 1
        'LookUpKupacPravnoBH
        Me.LookUpKupacPravnoBH.EnterMoveNextControl = True
        Me.LookUpKupacPravnoBH.Location = New System.Drawing.Point(175, 68)
        Me.LookUpKupacPravnoBH.Name = "LookUpKupacPravnoBH"
        Me.LookUpKupacPravnoBH.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpKupacPravnoBH.Properties.ImmediatePopup = True
        Me.LookUpKupacPravnoBH.Properties.NullText = ""
        Me.LookUpKupacPravnoBH.Properties.ShowFooter = False
        Me.LookUpKupacPravnoBH.Properties.ShowHeader = False
        Me.LookUpKupacPravnoBH.Size = New System.Drawing.Size(475, 20)
        Me.LookUpKupacPravnoBH.StyleController = Me.LayoutControl1
        Me.LookUpKupacPravnoBH.TabIndex = 1
        'LookUpUslugaIR
        Me.LookUpUslugaIR.EnterMoveNextControl = True
        Me.LookUpUslugaIR.Location = New System.Drawing.Point(175, 260)
        Me.LookUpUslugaIR.Name = "LookUpUslugaIR"
        Me.LookUpUslugaIR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpUslugaIR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpUslugaIR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpUslugaIR.Properties.NullText = ""
        Me.LookUpUslugaIR.Properties.ShowFooter = False
        Me.LookUpUslugaIR.Properties.ShowHeader = False
        Me.LookUpUslugaIR.Size = New System.Drawing.Size(475, 20)
        Me.LookUpUslugaIR.StyleController = Me.LayoutControl1
        Me.LookUpUslugaIR.TabIndex = 1
        'LookUpUslugaLozUlje
        Me.LookUpUslugaLozUlje.EnterMoveNextControl = True
        Me.LookUpUslugaLozUlje.Location = New System.Drawing.Point(175, 284)
        Me.LookUpUslugaLozUlje.Name = "LookUpUslugaLozUlje"
        Me.LookUpUslugaLozUlje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpUslugaLozUlje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpUslugaLozUlje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpUslugaLozUlje.Properties.NullText = ""
        Me.LookUpUslugaLozUlje.Properties.ShowFooter = False
        Me.LookUpUslugaLozUlje.Properties.ShowHeader = False
        Me.LookUpUslugaLozUlje.Size = New System.Drawing.Size(475, 20)
        Me.LookUpUslugaLozUlje.StyleController = Me.LayoutControl1
        Me.LookUpUslugaLozUlje.TabIndex = 1
        'ComboHladjenjeVrstaCijene
        Me.ComboHladjenjeVrstaCijene.EnterMoveNextControl = True
        Me.ComboHladjenjeVrstaCijene.Location = New System.Drawing.Point(493, 236)
        Me.ComboHladjenjeVrstaCijene.Name = "ComboHladjenjeVrstaCijene"
        Me.ComboHladjenjeVrstaCijene.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ComboHladjenjeVrstaCijene.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ComboHladjenjeVrstaCijene.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboHladjenjeVrstaCijene.Properties.DropDownRows = 3
        Me.ComboHladjenjeVrstaCijene.Properties.ImmediatePopup = True
        Me.ComboHladjenjeVrstaCijene.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboHladjenjeVrstaCijene.Size = New System.Drawing.Size(157, 20)
        Me.ComboHladjenjeVrstaCijene.StyleController = Me.LayoutControl1
        Me.ComboHladjenjeVrstaCijene.TabIndex = 1
        'LookUpUslugaHladjenje
        Me.LookUpUslugaHladjenje.EnterMoveNextControl = True
        Me.LookUpUslugaHladjenje.Location = New System.Drawing.Point(175, 236)
        Me.LookUpUslugaHladjenje.Name = "LookUpUslugaHladjenje"
        Me.LookUpUslugaHladjenje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpUslugaHladjenje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpUslugaHladjenje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpUslugaHladjenje.Properties.NullText = ""
        Me.LookUpUslugaHladjenje.Properties.ShowFooter = False
        Me.LookUpUslugaHladjenje.Properties.ShowHeader = False
        Me.LookUpUslugaHladjenje.Size = New System.Drawing.Size(218, 20)
        Me.LookUpUslugaHladjenje.StyleController = Me.LayoutControl1
        Me.LookUpUslugaHladjenje.TabIndex = 1
        'ComboGrijanjeVrstaCijene
        Me.ComboGrijanjeVrstaCijene.EnterMoveNextControl = True
        Me.ComboGrijanjeVrstaCijene.Location = New System.Drawing.Point(493, 212)
        Me.ComboGrijanjeVrstaCijene.Name = "ComboGrijanjeVrstaCijene"
        Me.ComboGrijanjeVrstaCijene.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ComboGrijanjeVrstaCijene.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ComboGrijanjeVrstaCijene.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboGrijanjeVrstaCijene.Properties.DropDownRows = 3
        Me.ComboGrijanjeVrstaCijene.Properties.ImmediatePopup = True
        Me.ComboGrijanjeVrstaCijene.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboGrijanjeVrstaCijene.Size = New System.Drawing.Size(157, 20)
        Me.ComboGrijanjeVrstaCijene.StyleController = Me.LayoutControl1
        Me.ComboGrijanjeVrstaCijene.TabIndex = 1
        'LookUpUslugaGrijanje
        Me.LookUpUslugaGrijanje.EnterMoveNextControl = True
        Me.LookUpUslugaGrijanje.Location = New System.Drawing.Point(175, 212)
        Me.LookUpUslugaGrijanje.Name = "LookUpUslugaGrijanje"
        Me.LookUpUslugaGrijanje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpUslugaGrijanje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpUslugaGrijanje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpUslugaGrijanje.Properties.NullText = ""
        Me.LookUpUslugaGrijanje.Properties.ShowFooter = False
        Me.LookUpUslugaGrijanje.Properties.ShowHeader = False
        Me.LookUpUslugaGrijanje.Size = New System.Drawing.Size(218, 20)
        Me.LookUpUslugaGrijanje.StyleController = Me.LayoutControl1
        Me.LookUpUslugaGrijanje.TabIndex = 1
        'ComboToplaVodaVrstaCijene
        Me.ComboToplaVodaVrstaCijene.EnterMoveNextControl = True
        Me.ComboToplaVodaVrstaCijene.Location = New System.Drawing.Point(493, 188)
        Me.ComboToplaVodaVrstaCijene.Name = "ComboToplaVodaVrstaCijene"
        Me.ComboToplaVodaVrstaCijene.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ComboToplaVodaVrstaCijene.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ComboToplaVodaVrstaCijene.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboToplaVodaVrstaCijene.Properties.DropDownRows = 3
        Me.ComboToplaVodaVrstaCijene.Properties.ImmediatePopup = True
        Me.ComboToplaVodaVrstaCijene.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboToplaVodaVrstaCijene.Size = New System.Drawing.Size(157, 20)
        Me.ComboToplaVodaVrstaCijene.StyleController = Me.LayoutControl1
        Me.ComboToplaVodaVrstaCijene.TabIndex = 1
        'LookUpUslugaToplaVoda
        Me.LookUpUslugaToplaVoda.EnterMoveNextControl = True
        Me.LookUpUslugaToplaVoda.Location = New System.Drawing.Point(175, 188)
        Me.LookUpUslugaToplaVoda.Name = "LookUpUslugaToplaVoda"
        Me.LookUpUslugaToplaVoda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpUslugaToplaVoda.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpUslugaToplaVoda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpUslugaToplaVoda.Properties.NullText = ""
        Me.LookUpUslugaToplaVoda.Properties.ShowFooter = False
        Me.LookUpUslugaToplaVoda.Properties.ShowHeader = False
        Me.LookUpUslugaToplaVoda.Size = New System.Drawing.Size(218, 20)
        Me.LookUpUslugaToplaVoda.StyleController = Me.LayoutControl1
        Me.LookUpUslugaToplaVoda.TabIndex = 1
        'ComboPlinVrstaCijene
        Me.ComboPlinVrstaCijene.EnterMoveNextControl = True
        Me.ComboPlinVrstaCijene.Location = New System.Drawing.Point(493, 164)
        Me.ComboPlinVrstaCijene.Name = "ComboPlinVrstaCijene"
        Me.ComboPlinVrstaCijene.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ComboPlinVrstaCijene.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ComboPlinVrstaCijene.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboPlinVrstaCijene.Properties.DropDownRows = 3
        Me.ComboPlinVrstaCijene.Properties.ImmediatePopup = True
        Me.ComboPlinVrstaCijene.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboPlinVrstaCijene.Size = New System.Drawing.Size(157, 20)
        Me.ComboPlinVrstaCijene.StyleController = Me.LayoutControl1
        Me.ComboPlinVrstaCijene.TabIndex = 1
        'LookUpUslugaPlin
        Me.LookUpUslugaPlin.EnterMoveNextControl = True
        Me.LookUpUslugaPlin.Location = New System.Drawing.Point(175, 164)
        Me.LookUpUslugaPlin.Name = "LookUpUslugaPlin"
        Me.LookUpUslugaPlin.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpUslugaPlin.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpUslugaPlin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpUslugaPlin.Properties.NullText = ""
        Me.LookUpUslugaPlin.Properties.ShowFooter = False
        Me.LookUpUslugaPlin.Properties.ShowHeader = False
        Me.LookUpUslugaPlin.Size = New System.Drawing.Size(218, 20)
        Me.LookUpUslugaPlin.StyleController = Me.LayoutControl1
        Me.LookUpUslugaPlin.TabIndex = 1
        'ComboVodaVrstaCijene
        Me.ComboVodaVrstaCijene.Location = New System.Drawing.Point(493, 140)
        Me.ComboVodaVrstaCijene.Name = "ComboVodaVrstaCijene"
        Me.ComboVodaVrstaCijene.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ComboVodaVrstaCijene.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ComboVodaVrstaCijene.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboVodaVrstaCijene.Properties.DropDownRows = 3
        Me.ComboVodaVrstaCijene.Properties.ImmediatePopup = True
        Me.ComboVodaVrstaCijene.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboVodaVrstaCijene.Size = New System.Drawing.Size(157, 20)
        Me.ComboVodaVrstaCijene.StyleController = Me.LayoutControl1
        Me.ComboVodaVrstaCijene.TabIndex = 1
        'LookUpUslugaVoda
        Me.LookUpUslugaVoda.EnterMoveNextControl = True
        Me.LookUpUslugaVoda.Location = New System.Drawing.Point(175, 140)
        Me.LookUpUslugaVoda.Name = "LookUpUslugaVoda"
        Me.LookUpUslugaVoda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpUslugaVoda.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpUslugaVoda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpUslugaVoda.Properties.NullText = ""
        Me.LookUpUslugaVoda.Properties.ShowFooter = False
        Me.LookUpUslugaVoda.Properties.ShowHeader = False
        Me.LookUpUslugaVoda.Size = New System.Drawing.Size(218, 20)
        Me.LookUpUslugaVoda.StyleController = Me.LayoutControl1
        Me.LookUpUslugaVoda.TabIndex = 1
        'ComboStrujaVrstaCijene
        Me.ComboStrujaVrstaCijene.EnterMoveNextControl = True
        Me.ComboStrujaVrstaCijene.Location = New System.Drawing.Point(493, 116)
        Me.ComboStrujaVrstaCijene.MinimumSize = New System.Drawing.Size(96, 0)
        Me.ComboStrujaVrstaCijene.Name = "ComboStrujaVrstaCijene"
        Me.ComboStrujaVrstaCijene.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ComboStrujaVrstaCijene.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ComboStrujaVrstaCijene.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboStrujaVrstaCijene.Properties.DropDownRows = 3
        Me.ComboStrujaVrstaCijene.Properties.ImmediatePopup = True
        Me.ComboStrujaVrstaCijene.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboStrujaVrstaCijene.Size = New System.Drawing.Size(157, 20)
        Me.ComboStrujaVrstaCijene.StyleController = Me.LayoutControl1
        Me.ComboStrujaVrstaCijene.TabIndex = 1
        'LookUpUslugaStruja
        Me.LookUpUslugaStruja.EnterMoveNextControl = True
        Me.LookUpUslugaStruja.Location = New System.Drawing.Point(175, 116)
        Me.LookUpUslugaStruja.Name = "LookUpUslugaStruja"
        Me.LookUpUslugaStruja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpUslugaStruja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpUslugaStruja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpUslugaStruja.Properties.NullText = ""
        Me.LookUpUslugaStruja.Properties.ShowFooter = False
        Me.LookUpUslugaStruja.Properties.ShowHeader = False
        Me.LookUpUslugaStruja.Size = New System.Drawing.Size(218, 20)
        Me.LookUpUslugaStruja.StyleController = Me.LayoutControl1
        Me.LookUpUslugaStruja.TabIndex = 1
        'LookUpUslugaRezijskitroskovi
        Me.LookUpUslugaRezijskitroskovi.EnterMoveNextControl = True
        Me.LookUpUslugaRezijskitroskovi.Location = New System.Drawing.Point(175, 92)
        Me.LookUpUslugaRezijskitroskovi.Name = "LookUpUslugaRezijskitroskovi"
        Me.LookUpUslugaRezijskitroskovi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpUslugaRezijskitroskovi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpUslugaRezijskitroskovi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpUslugaRezijskitroskovi.Properties.NullText = ""
        Me.LookUpUslugaRezijskitroskovi.Properties.ShowFooter = False
        Me.LookUpUslugaRezijskitroskovi.Properties.ShowHeader = False
        Me.LookUpUslugaRezijskitroskovi.Size = New System.Drawing.Size(475, 20)
        Me.LookUpUslugaRezijskitroskovi.StyleController = Me.LayoutControl1
        Me.LookUpUslugaRezijskitroskovi.TabIndex = 1
        'LookUpUslugaProstor
        Me.LookUpUslugaProstor.EnterMoveNextControl = True
        Me.LookUpUslugaProstor.Location = New System.Drawing.Point(175, 68)
        Me.LookUpUslugaProstor.Name = "LookUpUslugaProstor"
        Me.LookUpUslugaProstor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpUslugaProstor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpUslugaProstor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpUslugaProstor.Properties.NullText = ""
        Me.LookUpUslugaProstor.Properties.ShowFooter = False
        Me.LookUpUslugaProstor.Properties.ShowHeader = False
        Me.LookUpUslugaProstor.Size = New System.Drawing.Size(475, 20)
        Me.LookUpUslugaProstor.StyleController = Me.LayoutControl1
        Me.LookUpUslugaProstor.TabIndex = 1
        'ceZatvaranjeHronoloski
        Me.ceZatvaranjeHronoloski.EnterMoveNextControl = True
        Me.ceZatvaranjeHronoloski.Location = New System.Drawing.Point(339, 353)
        Me.ceZatvaranjeHronoloski.Name = "ceZatvaranjeHronoloski"
        Me.ceZatvaranjeHronoloski.Properties.Caption = "ceZatvaranjeHronoloski"
        Me.ceZatvaranjeHronoloski.Size = New System.Drawing.Size(311, 19)
        Me.ceZatvaranjeHronoloski.StyleController = Me.LayoutControl1
        Me.ceZatvaranjeHronoloski.TabIndex = 1
        'cboImgExtenzije
        Me.cboImgExtenzije.EnterMoveNextControl = True
        Me.cboImgExtenzije.Location = New System.Drawing.Point(175, 305)
        Me.cboImgExtenzije.Name = "cboImgExtenzije"
        Me.cboImgExtenzije.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboImgExtenzije.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboImgExtenzije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboImgExtenzije.Properties.DropDownRows = 3
        Me.cboImgExtenzije.Properties.ImmediatePopup = True
        Me.cboImgExtenzije.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboImgExtenzije.Size = New System.Drawing.Size(160, 20)
        Me.cboImgExtenzije.StyleController = Me.LayoutControl1
        Me.cboImgExtenzije.TabIndex = 1
        'LookUpVrstaFirme
        Me.LookUpVrstaFirme.EnterMoveNextControl = True
        Me.LookUpVrstaFirme.Location = New System.Drawing.Point(175, 329)
        Me.LookUpVrstaFirme.Name = "LookUpVrstaFirme"
        Me.LookUpVrstaFirme.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpVrstaFirme.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpVrstaFirme.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpVrstaFirme.Properties.ShowFooter = False
        Me.LookUpVrstaFirme.Properties.ShowHeader = False
        Me.LookUpVrstaFirme.Size = New System.Drawing.Size(160, 20)
        Me.LookUpVrstaFirme.StyleController = Me.LayoutControl1
        Me.LookUpVrstaFirme.TabIndex = 1
        'ceUSistemuPDV
        Me.ceUSistemuPDV.EnterMoveNextControl = True
        Me.ceUSistemuPDV.Location = New System.Drawing.Point(339, 305)
        Me.ceUSistemuPDV.Name = "ceUSistemuPDV"
        Me.ceUSistemuPDV.Properties.Caption = "ceUSistemuPDV"
        Me.ceUSistemuPDV.Size = New System.Drawing.Size(311, 19)
        Me.ceUSistemuPDV.StyleController = Me.LayoutControl1
        Me.ceUSistemuPDV.TabIndex = 1
        'txtVisinaFooter
        Me.txtVisinaFooter.EnterMoveNextControl = True
        Me.txtVisinaFooter.Location = New System.Drawing.Point(490, 281)
        Me.txtVisinaFooter.Name = "txtVisinaFooter"
        Me.txtVisinaFooter.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVisinaFooter.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtVisinaFooter.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(214, Byte), Integer))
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
        Me.txtVisinaFooter.Size = New System.Drawing.Size(160, 20)
        Me.txtVisinaFooter.StyleController = Me.LayoutControl1
        Me.txtVisinaFooter.TabIndex = 1
        'txtVisinaHeader
        Me.txtVisinaHeader.EnterMoveNextControl = True
        Me.txtVisinaHeader.Location = New System.Drawing.Point(175, 281)
        Me.txtVisinaHeader.Name = "txtVisinaHeader"
        Me.txtVisinaHeader.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVisinaHeader.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtVisinaHeader.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVisinaHeader.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVisinaHeader.Properties.DisplayFormat.FormatString = "n0"
        Me.txtVisinaHeader.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVisinaHeader.Properties.EditFormat.FormatString = "n0"
        Me.txtVisinaHeader.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtVisinaHeader.Properties.Mask.EditMask = "n0"
        Me.txtVisinaHeader.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtVisinaHeader.Properties.Mask.ShowPlaceHolders = False
        Me.txtVisinaHeader.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtVisinaHeader.Properties.MaxLength = 3
        Me.txtVisinaHeader.Size = New System.Drawing.Size(160, 20)
        Me.txtVisinaHeader.StyleController = Me.LayoutControl1
        Me.txtVisinaHeader.TabIndex = 1
        'ceDatumNaDokumentima
        Me.ceDatumNaDokumentima.EnterMoveNextControl = True
        Me.ceDatumNaDokumentima.Location = New System.Drawing.Point(339, 329)
        Me.ceDatumNaDokumentima.Name = "ceDatumNaDokumentima"
        Me.ceDatumNaDokumentima.Properties.Caption = "ceDatumNaDokumentima"
        Me.ceDatumNaDokumentima.Size = New System.Drawing.Size(311, 19)
        Me.ceDatumNaDokumentima.StyleController = Me.LayoutControl1
        Me.ceDatumNaDokumentima.TabIndex = 1
        'ceNaloziSePrintaju
        Me.ceNaloziSePrintaju.EnterMoveNextControl = True
        Me.ceNaloziSePrintaju.Location = New System.Drawing.Point(24, 353)
        Me.ceNaloziSePrintaju.Name = "ceNaloziSePrintaju"
        Me.ceNaloziSePrintaju.Properties.Caption = "ceNaloziSePrintaju"
        Me.ceNaloziSePrintaju.Size = New System.Drawing.Size(311, 19)
        Me.ceNaloziSePrintaju.StyleController = Me.LayoutControl1
        Me.ceNaloziSePrintaju.TabIndex = 1
        'PictureFooter
        Me.PictureFooter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureFooter.Location = New System.Drawing.Point(175, 175)
        Me.PictureFooter.Name = "PictureFooter"
        Me.PictureFooter.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureFooter.Size = New System.Drawing.Size(475, 102)
        Me.PictureFooter.StyleController = Me.LayoutControl1
        Me.PictureFooter.TabIndex = 1
        'PictureHeader
        Me.PictureHeader.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureHeader.Location = New System.Drawing.Point(175, 68)
        Me.PictureHeader.Name = "PictureHeader"
        Me.PictureHeader.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureHeader.Size = New System.Drawing.Size(475, 103)
        Me.PictureHeader.StyleController = Me.LayoutControl1
        Me.PictureHeader.TabIndex = 1
        'bntManager
        Me.bntManager.Location = New System.Drawing.Point(24, 68)
        Me.bntManager.Name = "bntManager"
        Me.bntManager.Size = New System.Drawing.Size(626, 22)
        Me.bntManager.StyleController = Me.LayoutControl1
        Me.bntManager.TabIndex = 1
        Me.bntManager.Text = "Manager"
        'LayoutControlGroup1
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.TabbedControlGroup1, Me.lblNazivFirme})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(674, 474)
        Me.LayoutControlGroup1.TextVisible = False
        'TabbedControlGroup1
        Me.TabbedControlGroup1.CustomizationFormText = "TabbedControlGroup1"
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 24)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutOsnovni
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(654, 430)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutOsnovni, Me.LayoutParametri, Me.LayoutSlike, Me.LayoutFinansije, Me.LayoutNekretnine, Me.LayoutBuild})
        'LayoutOsnovni
        Me.LayoutOsnovni.CustomizationFormText = "LayoutOsnovni"
        Me.LayoutOsnovni.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblGrad, Me.lblDrzava, Me.lblTelefon, Me.lblWWW, Me.lblZip, Me.lblAdresa, Me.lblFax, Me.lblEmail, Me.lblJIB, Me.lblPDV, Me.lblStatistika, Me.lblRTF, Me.lblSUD, Me.lblDirektor, Me.lblDomVal, Me.lblLyoness, Me.lblPracenjeRokova, Me.lblLyonessSecret, Me.lblLyonessToken})
        Me.LayoutOsnovni.Location = New System.Drawing.Point(0, 0)
        Me.LayoutOsnovni.Name = "LayoutOsnovni"
        Me.LayoutOsnovni.Size = New System.Drawing.Size(630, 386)
        'lblGrad
        Me.lblGrad.Control = Me.LookUpGrad
        Me.lblGrad.CustomizationFormText = "lblGrad"
        Me.lblGrad.Location = New System.Drawing.Point(0, 0)
        Me.lblGrad.Name = "lblGrad"
        Me.lblGrad.Size = New System.Drawing.Size(310, 24)
        Me.lblGrad.TextSize = New System.Drawing.Size(148, 13)
        'lblDrzava
        Me.lblDrzava.Control = Me.txtDrzava
        Me.lblDrzava.CustomizationFormText = "lblDrzava"
        Me.lblDrzava.Location = New System.Drawing.Point(310, 0)
        Me.lblDrzava.Name = "lblDrzava"
        Me.lblDrzava.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.lblDrzava.Size = New System.Drawing.Size(320, 24)
        Me.lblDrzava.TextSize = New System.Drawing.Size(148, 13)
        'lblTelefon
        Me.lblTelefon.Control = Me.txtTelefon
        Me.lblTelefon.CustomizationFormText = "lblTelefon"
        Me.lblTelefon.Location = New System.Drawing.Point(0, 48)
        Me.lblTelefon.Name = "lblTelefon"
        Me.lblTelefon.Size = New System.Drawing.Size(310, 24)
        Me.lblTelefon.TextSize = New System.Drawing.Size(148, 13)
        'lblWWW
        Me.lblWWW.Control = Me.txtWWW
        Me.lblWWW.CustomizationFormText = "LayoutControlItem3"
        Me.lblWWW.Location = New System.Drawing.Point(0, 72)
        Me.lblWWW.Name = "lblWWW"
        Me.lblWWW.Size = New System.Drawing.Size(310, 24)
        Me.lblWWW.TextSize = New System.Drawing.Size(148, 13)
        'lblZip
        Me.lblZip.Control = Me.txtZip
        Me.lblZip.CustomizationFormText = "lblZip"
        Me.lblZip.Location = New System.Drawing.Point(310, 24)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.lblZip.Size = New System.Drawing.Size(320, 24)
        Me.lblZip.TextSize = New System.Drawing.Size(148, 13)
        'lblAdresa
        Me.lblAdresa.Control = Me.txtAdresa
        Me.lblAdresa.CustomizationFormText = "lblAdresa"
        Me.lblAdresa.Location = New System.Drawing.Point(0, 24)
        Me.lblAdresa.Name = "lblAdresa"
        Me.lblAdresa.Size = New System.Drawing.Size(310, 24)
        Me.lblAdresa.TextSize = New System.Drawing.Size(148, 13)
        'lblFax
        Me.lblFax.Control = Me.txtFax
        Me.lblFax.CustomizationFormText = "lblFax"
        Me.lblFax.Location = New System.Drawing.Point(310, 48)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.lblFax.Size = New System.Drawing.Size(320, 24)
        Me.lblFax.TextSize = New System.Drawing.Size(148, 13)
        'lblEmail
        Me.lblEmail.Control = Me.txtEmail
        Me.lblEmail.CustomizationFormText = "LayoutControlItem4"
        Me.lblEmail.Location = New System.Drawing.Point(310, 72)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.lblEmail.Size = New System.Drawing.Size(320, 24)
        Me.lblEmail.TextSize = New System.Drawing.Size(148, 13)
        'lblJIB
        Me.lblJIB.Control = Me.txtJIB
        Me.lblJIB.CustomizationFormText = "lblJIB"
        Me.lblJIB.Location = New System.Drawing.Point(0, 120)
        Me.lblJIB.Name = "lblJIB"
        Me.lblJIB.Size = New System.Drawing.Size(310, 24)
        Me.lblJIB.TextSize = New System.Drawing.Size(148, 13)
        'lblPDV
        Me.lblPDV.Control = Me.txtPDV
        Me.lblPDV.CustomizationFormText = "lblPDV"
        Me.lblPDV.Location = New System.Drawing.Point(310, 120)
        Me.lblPDV.Name = "lblPDV"
        Me.lblPDV.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.lblPDV.Size = New System.Drawing.Size(320, 24)
        Me.lblPDV.TextSize = New System.Drawing.Size(148, 13)
        'lblStatistika
        Me.lblStatistika.Control = Me.txtStatistika
        Me.lblStatistika.CustomizationFormText = "lblStatistika"
        Me.lblStatistika.Location = New System.Drawing.Point(309, 144)
        Me.lblStatistika.Name = "lblStatistika"
        Me.lblStatistika.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.lblStatistika.Size = New System.Drawing.Size(321, 24)
        Me.lblStatistika.TextSize = New System.Drawing.Size(148, 13)
        'lblRTF
        Me.lblRTF.Control = Me.txtRTF
        Me.lblRTF.CustomizationFormText = "RTF"
        Me.lblRTF.Location = New System.Drawing.Point(0, 216)
        Me.lblRTF.Name = "lblRTF"
        Me.lblRTF.Size = New System.Drawing.Size(630, 170)
        Me.lblRTF.Text = "RTF"
        Me.lblRTF.TextSize = New System.Drawing.Size(148, 13)
        'lblSUD
        Me.lblSUD.Control = Me.txtSUD
        Me.lblSUD.CustomizationFormText = "lblSUD"
        Me.lblSUD.Location = New System.Drawing.Point(0, 144)
        Me.lblSUD.Name = "lblSUD"
        Me.lblSUD.Size = New System.Drawing.Size(309, 24)
        Me.lblSUD.TextSize = New System.Drawing.Size(148, 13)
        'lblDirektor
        Me.lblDirektor.Control = Me.txtDirektor
        Me.lblDirektor.CustomizationFormText = "LayoutControlItem5"
        Me.lblDirektor.Location = New System.Drawing.Point(310, 96)
        Me.lblDirektor.Name = "lblDirektor"
        Me.lblDirektor.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.lblDirektor.Size = New System.Drawing.Size(320, 24)
        Me.lblDirektor.TextSize = New System.Drawing.Size(148, 13)
        'lblDomVal
        Me.lblDomVal.Control = Me.LookUpValuta
        Me.lblDomVal.CustomizationFormText = "lblDomVal"
        Me.lblDomVal.Location = New System.Drawing.Point(0, 96)
        Me.lblDomVal.Name = "lblDomVal"
        Me.lblDomVal.Size = New System.Drawing.Size(310, 24)
        Me.lblDomVal.TextSize = New System.Drawing.Size(148, 13)
        'lblLyoness
        Me.lblLyoness.Control = Me.txtLyoness
        Me.lblLyoness.Location = New System.Drawing.Point(0, 168)
        Me.lblLyoness.Name = "lblLyoness"
        Me.lblLyoness.Size = New System.Drawing.Size(309, 24)
        Me.lblLyoness.TextSize = New System.Drawing.Size(148, 13)
        'lblPracenjeRokova
        Me.lblPracenjeRokova.Control = Me.cboPracenjeRokova
        Me.lblPracenjeRokova.Location = New System.Drawing.Point(309, 168)
        Me.lblPracenjeRokova.Name = "lblPracenjeRokova"
        Me.lblPracenjeRokova.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.lblPracenjeRokova.Size = New System.Drawing.Size(321, 24)
        Me.lblPracenjeRokova.TextSize = New System.Drawing.Size(148, 13)
        'lblLyonessSecret
        Me.lblLyonessSecret.Control = Me.txtLyonessSecret
        Me.lblLyonessSecret.Location = New System.Drawing.Point(0, 192)
        Me.lblLyonessSecret.Name = "lblLyonessSecret"
        Me.lblLyonessSecret.Size = New System.Drawing.Size(309, 24)
        Me.lblLyonessSecret.TextSize = New System.Drawing.Size(148, 13)
        'lblLyonessToken
        Me.lblLyonessToken.Control = Me.txtLyonessToken
        Me.lblLyonessToken.Location = New System.Drawing.Point(309, 192)
        Me.lblLyonessToken.Name = "lblLyonessToken"
        Me.lblLyonessToken.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.lblLyonessToken.Size = New System.Drawing.Size(321, 24)
        Me.lblLyonessToken.TextSize = New System.Drawing.Size(148, 13)
        'LayoutParametri
        Me.LayoutParametri.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutParametri.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.grpFakturaTekst, Me.grpPredracunTekst, Me.lblFakturaFormula, Me.grpZaokruzivanje, Me.EmptySpaceItem1, Me.grpObracunPlata})
        Me.LayoutParametri.Location = New System.Drawing.Point(0, 0)
        Me.LayoutParametri.Name = "LayoutParametri"
        Me.LayoutParametri.Size = New System.Drawing.Size(630, 386)
        'grpFakturaTekst
        Me.grpFakturaTekst.Control = Me.GrupaFakturaTekst
        Me.grpFakturaTekst.CustomizationFormText = "grpFakturaTekst"
        Me.grpFakturaTekst.Location = New System.Drawing.Point(0, 143)
        Me.grpFakturaTekst.Name = "grpFakturaTekst"
        Me.grpFakturaTekst.Size = New System.Drawing.Size(299, 59)
        Me.grpFakturaTekst.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 6, 6, 0)
        Me.grpFakturaTekst.TextSize = New System.Drawing.Size(0, 0)
        Me.grpFakturaTekst.TextVisible = False
        'grpPredracunTekst
        Me.grpPredracunTekst.Control = Me.GrupaPredracunTekst
        Me.grpPredracunTekst.CustomizationFormText = "grpPredracunTekst"
        Me.grpPredracunTekst.Location = New System.Drawing.Point(299, 143)
        Me.grpPredracunTekst.Name = "grpPredracunTekst"
        Me.grpPredracunTekst.Size = New System.Drawing.Size(331, 59)
        Me.grpPredracunTekst.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 6, 0)
        Me.grpPredracunTekst.TextSize = New System.Drawing.Size(0, 0)
        Me.grpPredracunTekst.TextVisible = False
        'lblFakturaFormula
        Me.lblFakturaFormula.Control = Me.txtFakturaFormula
        Me.lblFakturaFormula.CustomizationFormText = "lblFakturaFormula"
        Me.lblFakturaFormula.Location = New System.Drawing.Point(0, 202)
        Me.lblFakturaFormula.Name = "lblFakturaFormula"
        Me.lblFakturaFormula.Size = New System.Drawing.Size(630, 24)
        Me.lblFakturaFormula.TextSize = New System.Drawing.Size(148, 13)
        'grpZaokruzivanje
        Me.grpZaokruzivanje.Control = Me.GrupaZaokruzivanje
        Me.grpZaokruzivanje.CustomizationFormText = "grpZaokruzivanje"
        Me.grpZaokruzivanje.Location = New System.Drawing.Point(0, 226)
        Me.grpZaokruzivanje.Name = "grpZaokruzivanje"
        Me.grpZaokruzivanje.Size = New System.Drawing.Size(630, 88)
        Me.grpZaokruzivanje.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 6, 0)
        Me.grpZaokruzivanje.TextSize = New System.Drawing.Size(0, 0)
        Me.grpZaokruzivanje.TextVisible = False
        'EmptySpaceItem1
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 314)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(630, 72)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        'grpObracunPlata
        Me.grpObracunPlata.Control = Me.GrupaObracunPlata
        Me.grpObracunPlata.CustomizationFormText = "grpObracunPlata"
        Me.grpObracunPlata.Location = New System.Drawing.Point(0, 0)
        Me.grpObracunPlata.Name = "grpObracunPlata"
        Me.grpObracunPlata.Size = New System.Drawing.Size(630, 143)
        Me.grpObracunPlata.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 6, 6, 0)
        Me.grpObracunPlata.TextSize = New System.Drawing.Size(0, 0)
        Me.grpObracunPlata.TextVisible = False
        'LayoutSlike
        Me.LayoutSlike.CustomizationFormText = "LayoutControlGroup4"
        Me.LayoutSlike.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.imgFooter, Me.imgHeader, Me.lblNaloziSePrintaju, Me.lblDatumNaDokumentima, Me.EmptySpaceItem2, Me.lblVisinaHeader, Me.lblVisinaFooter, Me.lblUSistemuPDV, Me.lblVrstaFirme, Me.lblImgExtenzije, Me.lblZatvaranjeHronoloski})
        Me.LayoutSlike.Location = New System.Drawing.Point(0, 0)
        Me.LayoutSlike.Name = "LayoutSlike"
        Me.LayoutSlike.Size = New System.Drawing.Size(630, 386)
        'imgFooter
        Me.imgFooter.Control = Me.PictureFooter
        Me.imgFooter.CustomizationFormText = "imgFooter"
        Me.imgFooter.Location = New System.Drawing.Point(0, 107)
        Me.imgFooter.Name = "imgFooter"
        Me.imgFooter.Size = New System.Drawing.Size(630, 106)
        Me.imgFooter.TextSize = New System.Drawing.Size(148, 13)
        'imgHeader
        Me.imgHeader.Control = Me.PictureHeader
        Me.imgHeader.CustomizationFormText = "imgHeader"
        Me.imgHeader.Location = New System.Drawing.Point(0, 0)
        Me.imgHeader.Name = "imgHeader"
        Me.imgHeader.Size = New System.Drawing.Size(630, 107)
        Me.imgHeader.TextSize = New System.Drawing.Size(148, 13)
        'lblNaloziSePrintaju
        Me.lblNaloziSePrintaju.Control = Me.ceNaloziSePrintaju
        Me.lblNaloziSePrintaju.CustomizationFormText = "LayoutControlItem5"
        Me.lblNaloziSePrintaju.Location = New System.Drawing.Point(0, 285)
        Me.lblNaloziSePrintaju.Name = "lblNaloziSePrintaju"
        Me.lblNaloziSePrintaju.Size = New System.Drawing.Size(315, 23)
        Me.lblNaloziSePrintaju.TextSize = New System.Drawing.Size(0, 0)
        Me.lblNaloziSePrintaju.TextVisible = False
        'lblDatumNaDokumentima
        Me.lblDatumNaDokumentima.Control = Me.ceDatumNaDokumentima
        Me.lblDatumNaDokumentima.CustomizationFormText = "LayoutControlItem8"
        Me.lblDatumNaDokumentima.Location = New System.Drawing.Point(315, 261)
        Me.lblDatumNaDokumentima.Name = "lblDatumNaDokumentima"
        Me.lblDatumNaDokumentima.Size = New System.Drawing.Size(315, 24)
        Me.lblDatumNaDokumentima.TextSize = New System.Drawing.Size(0, 0)
        Me.lblDatumNaDokumentima.TextVisible = False
        'EmptySpaceItem2
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 308)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(630, 78)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        'lblVisinaHeader
        Me.lblVisinaHeader.Control = Me.txtVisinaHeader
        Me.lblVisinaHeader.CustomizationFormText = "lblVisinaHeader"
        Me.lblVisinaHeader.Location = New System.Drawing.Point(0, 213)
        Me.lblVisinaHeader.Name = "lblVisinaHeader"
        Me.lblVisinaHeader.Size = New System.Drawing.Size(315, 24)
        Me.lblVisinaHeader.TextSize = New System.Drawing.Size(148, 13)
        'lblVisinaFooter
        Me.lblVisinaFooter.Control = Me.txtVisinaFooter
        Me.lblVisinaFooter.CustomizationFormText = "lblVisinaFooter"
        Me.lblVisinaFooter.Location = New System.Drawing.Point(315, 213)
        Me.lblVisinaFooter.Name = "lblVisinaFooter"
        Me.lblVisinaFooter.Size = New System.Drawing.Size(315, 24)
        Me.lblVisinaFooter.TextSize = New System.Drawing.Size(148, 13)
        'lblUSistemuPDV
        Me.lblUSistemuPDV.Control = Me.ceUSistemuPDV
        Me.lblUSistemuPDV.CustomizationFormText = "LayoutControlItem2"
        Me.lblUSistemuPDV.Location = New System.Drawing.Point(315, 237)
        Me.lblUSistemuPDV.Name = "lblUSistemuPDV"
        Me.lblUSistemuPDV.Size = New System.Drawing.Size(315, 24)
        Me.lblUSistemuPDV.TextSize = New System.Drawing.Size(0, 0)
        Me.lblUSistemuPDV.TextVisible = False
        'lblVrstaFirme
        Me.lblVrstaFirme.Control = Me.LookUpVrstaFirme
        Me.lblVrstaFirme.CustomizationFormText = "lblVrstaFirme"
        Me.lblVrstaFirme.Location = New System.Drawing.Point(0, 261)
        Me.lblVrstaFirme.Name = "lblVrstaFirme"
        Me.lblVrstaFirme.Size = New System.Drawing.Size(315, 24)
        Me.lblVrstaFirme.TextSize = New System.Drawing.Size(148, 13)
        'lblImgExtenzije
        Me.lblImgExtenzije.Control = Me.cboImgExtenzije
        Me.lblImgExtenzije.CustomizationFormText = "lblImgExtenzije"
        Me.lblImgExtenzije.Location = New System.Drawing.Point(0, 237)
        Me.lblImgExtenzije.Name = "lblImgExtenzije"
        Me.lblImgExtenzije.Size = New System.Drawing.Size(315, 24)
        Me.lblImgExtenzije.TextSize = New System.Drawing.Size(148, 13)
        'lblZatvaranjeHronoloski
        Me.lblZatvaranjeHronoloski.Control = Me.ceZatvaranjeHronoloski
        Me.lblZatvaranjeHronoloski.CustomizationFormText = "lblZatvaranjeHronoloski"
        Me.lblZatvaranjeHronoloski.Location = New System.Drawing.Point(315, 285)
        Me.lblZatvaranjeHronoloski.Name = "lblZatvaranjeHronoloski"
        Me.lblZatvaranjeHronoloski.Size = New System.Drawing.Size(315, 23)
        Me.lblZatvaranjeHronoloski.TextSize = New System.Drawing.Size(0, 0)
        Me.lblZatvaranjeHronoloski.TextVisible = False
        'LayoutFinansije
        Me.LayoutFinansije.CustomizationFormText = "LayoutFinansije"
        Me.LayoutFinansije.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblKupacPravnoBH, Me.lblKupacPravnoStr, Me.lblKupacFizickoBH, Me.lblKupacFizickoStr, Me.lblIzlazniPDV, Me.lbnGenerickiPartnerA, Me.lblGenerickiPartnerMaloprodaje, Me.EmptySpaceItem3, Me.lblInicDPO, Me.lblInicDPOPred, Me.lblDobPravnoBH, Me.lblDobPravnoStr, Me.lblBanka, Me.lblRacun, Me.lblEMIKonta, Me.lblKontoKupacPrelazni, Me.lblKontoDobavPrelazni})
        Me.LayoutFinansije.Location = New System.Drawing.Point(0, 0)
        Me.LayoutFinansije.Name = "LayoutFinansije"
        Me.LayoutFinansije.Size = New System.Drawing.Size(630, 386)
        'lblKupacPravnoBH
        Me.lblKupacPravnoBH.Control = Me.LookUpKupacPravnoBH
        Me.lblKupacPravnoBH.CustomizationFormText = "LayoutControlItem2"
        Me.lblKupacPravnoBH.Location = New System.Drawing.Point(0, 0)
        Me.lblKupacPravnoBH.Name = "lblKupacPravnoBH"
        Me.lblKupacPravnoBH.Size = New System.Drawing.Size(630, 24)
        Me.lblKupacPravnoBH.TextSize = New System.Drawing.Size(148, 13)
        'lblKupacPravnoStr
        Me.lblKupacPravnoStr.Control = Me.LookUpKupacPravnoStr
        Me.lblKupacPravnoStr.CustomizationFormText = "LayoutControlItem9"
        Me.lblKupacPravnoStr.Location = New System.Drawing.Point(0, 24)
        Me.lblKupacPravnoStr.Name = "lblKupacPravnoStr"
        Me.lblKupacPravnoStr.Size = New System.Drawing.Size(630, 24)
        Me.lblKupacPravnoStr.TextSize = New System.Drawing.Size(148, 13)
        'lblKupacFizickoBH
        Me.lblKupacFizickoBH.Control = Me.LookUpKupacFizickoBH
        Me.lblKupacFizickoBH.CustomizationFormText = "LayoutControlItem10"
        Me.lblKupacFizickoBH.Location = New System.Drawing.Point(0, 48)
        Me.lblKupacFizickoBH.Name = "lblKupacFizickoBH"
        Me.lblKupacFizickoBH.Size = New System.Drawing.Size(630, 24)
        Me.lblKupacFizickoBH.TextSize = New System.Drawing.Size(148, 13)
        'lblKupacFizickoStr
        Me.lblKupacFizickoStr.Control = Me.LookUpKupacFizickoStr
        Me.lblKupacFizickoStr.CustomizationFormText = "lblKupacFizickoStr"
        Me.lblKupacFizickoStr.Location = New System.Drawing.Point(0, 72)
        Me.lblKupacFizickoStr.Name = "lblKupacFizickoStr"
        Me.lblKupacFizickoStr.Size = New System.Drawing.Size(630, 24)
        Me.lblKupacFizickoStr.TextSize = New System.Drawing.Size(148, 13)
        'lblIzlazniPDV
        Me.lblIzlazniPDV.Control = Me.LookUpIzlazniPDV
        Me.lblIzlazniPDV.CustomizationFormText = "lblDobBH"
        Me.lblIzlazniPDV.Location = New System.Drawing.Point(0, 144)
        Me.lblIzlazniPDV.Name = "lblIzlazniPDV"
        Me.lblIzlazniPDV.Size = New System.Drawing.Size(630, 24)
        Me.lblIzlazniPDV.TextSize = New System.Drawing.Size(148, 13)
        'lbnGenerickiPartnerA
        Me.lbnGenerickiPartnerA.Control = Me.lbnGenerickiPartner
        Me.lbnGenerickiPartnerA.CustomizationFormText = "lbnGenerickiPartnerA"
        Me.lbnGenerickiPartnerA.Location = New System.Drawing.Point(315, 216)
        Me.lbnGenerickiPartnerA.Name = "lbnGenerickiPartnerA"
        Me.lbnGenerickiPartnerA.Size = New System.Drawing.Size(279, 170)
        Me.lbnGenerickiPartnerA.TextSize = New System.Drawing.Size(0, 0)
        Me.lbnGenerickiPartnerA.TextVisible = False
        'lblGenerickiPartnerMaloprodaje
        Me.lblGenerickiPartnerMaloprodaje.Control = Me.txtGenerickiPartner
        Me.lblGenerickiPartnerMaloprodaje.CustomizationFormText = "lblGenerickiPartnerMaloprodaje"
        Me.lblGenerickiPartnerMaloprodaje.Location = New System.Drawing.Point(0, 216)
        Me.lblGenerickiPartnerMaloprodaje.Name = "lblGenerickiPartnerMaloprodaje"
        Me.lblGenerickiPartnerMaloprodaje.Size = New System.Drawing.Size(315, 24)
        Me.lblGenerickiPartnerMaloprodaje.TextSize = New System.Drawing.Size(148, 13)
        'EmptySpaceItem3
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(594, 216)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(36, 170)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        'lblInicDPO
        Me.lblInicDPO.Control = Me.txtInicDPO
        Me.lblInicDPO.CustomizationFormText = "lblInicDPO"
        Me.lblInicDPO.Location = New System.Drawing.Point(0, 240)
        Me.lblInicDPO.Name = "lblInicDPO"
        Me.lblInicDPO.Size = New System.Drawing.Size(315, 24)
        Me.lblInicDPO.TextSize = New System.Drawing.Size(148, 13)
        'lblInicDPOPred
        Me.lblInicDPOPred.Control = Me.txtInicDPOPred
        Me.lblInicDPOPred.CustomizationFormText = "lblInicDPOPred"
        Me.lblInicDPOPred.Location = New System.Drawing.Point(0, 264)
        Me.lblInicDPOPred.Name = "lblInicDPOPred"
        Me.lblInicDPOPred.Size = New System.Drawing.Size(315, 24)
        Me.lblInicDPOPred.TextSize = New System.Drawing.Size(148, 13)
        'lblDobPravnoBH
        Me.lblDobPravnoBH.Control = Me.LookUpDobBH
        Me.lblDobPravnoBH.CustomizationFormText = "lblDobPravnoBH"
        Me.lblDobPravnoBH.Location = New System.Drawing.Point(0, 96)
        Me.lblDobPravnoBH.Name = "lblDobPravnoBH"
        Me.lblDobPravnoBH.Size = New System.Drawing.Size(630, 24)
        Me.lblDobPravnoBH.TextSize = New System.Drawing.Size(148, 13)
        'lblDobPravnoStr
        Me.lblDobPravnoStr.Control = Me.LookUpDobStr
        Me.lblDobPravnoStr.CustomizationFormText = "lblDobPravnoStr"
        Me.lblDobPravnoStr.Location = New System.Drawing.Point(0, 120)
        Me.lblDobPravnoStr.Name = "lblDobPravnoStr"
        Me.lblDobPravnoStr.Size = New System.Drawing.Size(630, 24)
        Me.lblDobPravnoStr.TextSize = New System.Drawing.Size(148, 13)
        'lblBanka
        Me.lblBanka.Control = Me.txtBanka
        Me.lblBanka.CustomizationFormText = "lblBanka"
        Me.lblBanka.Location = New System.Drawing.Point(0, 288)
        Me.lblBanka.Name = "lblBanka"
        Me.lblBanka.Size = New System.Drawing.Size(315, 24)
        Me.lblBanka.TextSize = New System.Drawing.Size(148, 13)
        'lblRacun
        Me.lblRacun.Control = Me.txtRacun
        Me.lblRacun.CustomizationFormText = "lblRacun"
        Me.lblRacun.Location = New System.Drawing.Point(0, 312)
        Me.lblRacun.Name = "lblRacun"
        Me.lblRacun.Size = New System.Drawing.Size(315, 24)
        Me.lblRacun.TextSize = New System.Drawing.Size(148, 13)
        'lblEMIKonta
        Me.lblEMIKonta.Control = Me.txtEMIKonta
        Me.lblEMIKonta.CustomizationFormText = "lblEMIKonta"
        Me.lblEMIKonta.Location = New System.Drawing.Point(0, 336)
        Me.lblEMIKonta.Name = "lblEMIKonta"
        Me.lblEMIKonta.Size = New System.Drawing.Size(315, 50)
        Me.lblEMIKonta.Text = "EMI konta"
        Me.lblEMIKonta.TextSize = New System.Drawing.Size(148, 13)
        'lblKontoKupacPrelazni
        Me.lblKontoKupacPrelazni.Control = Me.LookUpKupacPrelazni
        Me.lblKontoKupacPrelazni.CustomizationFormText = "lblKontoKupacPrelazni"
        Me.lblKontoKupacPrelazni.Location = New System.Drawing.Point(0, 168)
        Me.lblKontoKupacPrelazni.Name = "lblKontoKupacPrelazni"
        Me.lblKontoKupacPrelazni.Size = New System.Drawing.Size(630, 24)
        Me.lblKontoKupacPrelazni.TextSize = New System.Drawing.Size(148, 13)
        'lblKontoDobavPrelazni
        Me.lblKontoDobavPrelazni.Control = Me.LookUpDobavPrelazni
        Me.lblKontoDobavPrelazni.CustomizationFormText = "lblKontoDobavPrelazni"
        Me.lblKontoDobavPrelazni.Location = New System.Drawing.Point(0, 192)
        Me.lblKontoDobavPrelazni.Name = "lblKontoDobavPrelazni"
        Me.lblKontoDobavPrelazni.Size = New System.Drawing.Size(630, 24)
        Me.lblKontoDobavPrelazni.TextSize = New System.Drawing.Size(148, 13)
        'LayoutNekretnine
        Me.LayoutNekretnine.CustomizationFormText = "LayoutNekretnine"
        Me.LayoutNekretnine.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblUslugaprostor, Me.lblUslugaRezijskiTroskovi, Me.lblUslugaStruja, Me.lblStrujaVC, Me.lblUslugaVoda, Me.lblVodaVC, Me.lblUslugaPlin, Me.lblPlinVC, Me.lblUslugaToplaVoda, Me.lblToplaVodaVC, Me.lblUslugaGrijanje, Me.lblGrijanjeVC, Me.lblUslugaHladjenje, Me.lblHladjenjeVC, Me.lblUslugaLozUlje, Me.lblUslugaIR})
        Me.LayoutNekretnine.Location = New System.Drawing.Point(0, 0)
        Me.LayoutNekretnine.Name = "LayoutNekretnine"
        Me.LayoutNekretnine.Size = New System.Drawing.Size(630, 386)
        'lblUslugaprostor
        Me.lblUslugaprostor.Control = Me.LookUpUslugaProstor
        Me.lblUslugaprostor.CustomizationFormText = "lblUslugaprostor"
        Me.lblUslugaprostor.Location = New System.Drawing.Point(0, 0)
        Me.lblUslugaprostor.Name = "lblUslugaprostor"
        Me.lblUslugaprostor.Size = New System.Drawing.Size(630, 24)
        Me.lblUslugaprostor.TextSize = New System.Drawing.Size(148, 13)
        'lblUslugaRezijskiTroskovi
        Me.lblUslugaRezijskiTroskovi.Control = Me.LookUpUslugaRezijskitroskovi
        Me.lblUslugaRezijskiTroskovi.CustomizationFormText = "lblUslugaRezijskiTroskovi"
        Me.lblUslugaRezijskiTroskovi.Location = New System.Drawing.Point(0, 24)
        Me.lblUslugaRezijskiTroskovi.Name = "lblUslugaRezijskiTroskovi"
        Me.lblUslugaRezijskiTroskovi.Size = New System.Drawing.Size(630, 24)
        Me.lblUslugaRezijskiTroskovi.TextSize = New System.Drawing.Size(148, 13)
        'lblUslugaStruja
        Me.lblUslugaStruja.Control = Me.LookUpUslugaStruja
        Me.lblUslugaStruja.CustomizationFormText = "lblUslugaStruja"
        Me.lblUslugaStruja.Location = New System.Drawing.Point(0, 48)
        Me.lblUslugaStruja.Name = "lblUslugaStruja"
        Me.lblUslugaStruja.Size = New System.Drawing.Size(373, 24)
        Me.lblUslugaStruja.TextSize = New System.Drawing.Size(148, 13)
        'lblStrujaVC
        Me.lblStrujaVC.Control = Me.ComboStrujaVrstaCijene
        Me.lblStrujaVC.CustomizationFormText = "lblStrujaVC"
        Me.lblStrujaVC.Location = New System.Drawing.Point(373, 48)
        Me.lblStrujaVC.Name = "lblStrujaVC"
        Me.lblStrujaVC.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblStrujaVC.Size = New System.Drawing.Size(257, 24)
        Me.lblStrujaVC.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lblStrujaVC.TextSize = New System.Drawing.Size(85, 13)
        Me.lblStrujaVC.TextToControlDistance = 5
        'lblUslugaVoda
        Me.lblUslugaVoda.Control = Me.LookUpUslugaVoda
        Me.lblUslugaVoda.CustomizationFormText = "lblUslugaVoda"
        Me.lblUslugaVoda.Location = New System.Drawing.Point(0, 72)
        Me.lblUslugaVoda.Name = "lblUslugaVoda"
        Me.lblUslugaVoda.Size = New System.Drawing.Size(373, 24)
        Me.lblUslugaVoda.TextSize = New System.Drawing.Size(148, 13)
        'lblVodaVC
        Me.lblVodaVC.Control = Me.ComboVodaVrstaCijene
        Me.lblVodaVC.CustomizationFormText = "lblVodaVC"
        Me.lblVodaVC.Location = New System.Drawing.Point(373, 72)
        Me.lblVodaVC.Name = "lblVodaVC"
        Me.lblVodaVC.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblVodaVC.Size = New System.Drawing.Size(257, 24)
        Me.lblVodaVC.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lblVodaVC.TextSize = New System.Drawing.Size(85, 13)
        Me.lblVodaVC.TextToControlDistance = 5
        'lblUslugaPlin
        Me.lblUslugaPlin.Control = Me.LookUpUslugaPlin
        Me.lblUslugaPlin.CustomizationFormText = "lblUslugaPlin"
        Me.lblUslugaPlin.Location = New System.Drawing.Point(0, 96)
        Me.lblUslugaPlin.Name = "lblUslugaPlin"
        Me.lblUslugaPlin.Size = New System.Drawing.Size(373, 24)
        Me.lblUslugaPlin.TextSize = New System.Drawing.Size(148, 13)
        'lblPlinVC
        Me.lblPlinVC.Control = Me.ComboPlinVrstaCijene
        Me.lblPlinVC.CustomizationFormText = "lblPlinVC"
        Me.lblPlinVC.Location = New System.Drawing.Point(373, 96)
        Me.lblPlinVC.Name = "lblPlinVC"
        Me.lblPlinVC.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblPlinVC.Size = New System.Drawing.Size(257, 24)
        Me.lblPlinVC.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lblPlinVC.TextSize = New System.Drawing.Size(85, 13)
        Me.lblPlinVC.TextToControlDistance = 5
        'lblUslugaToplaVoda
        Me.lblUslugaToplaVoda.Control = Me.LookUpUslugaToplaVoda
        Me.lblUslugaToplaVoda.CustomizationFormText = "lblUslugaToplaVoda"
        Me.lblUslugaToplaVoda.Location = New System.Drawing.Point(0, 120)
        Me.lblUslugaToplaVoda.Name = "lblUslugaToplaVoda"
        Me.lblUslugaToplaVoda.Size = New System.Drawing.Size(373, 24)
        Me.lblUslugaToplaVoda.TextSize = New System.Drawing.Size(148, 13)
        'lblToplaVodaVC
        Me.lblToplaVodaVC.Control = Me.ComboToplaVodaVrstaCijene
        Me.lblToplaVodaVC.CustomizationFormText = "lblToplaVodaVC"
        Me.lblToplaVodaVC.Location = New System.Drawing.Point(373, 120)
        Me.lblToplaVodaVC.Name = "lblToplaVodaVC"
        Me.lblToplaVodaVC.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblToplaVodaVC.Size = New System.Drawing.Size(257, 24)
        Me.lblToplaVodaVC.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lblToplaVodaVC.TextSize = New System.Drawing.Size(85, 13)
        Me.lblToplaVodaVC.TextToControlDistance = 5
        'lblUslugaGrijanje
        Me.lblUslugaGrijanje.Control = Me.LookUpUslugaGrijanje
        Me.lblUslugaGrijanje.CustomizationFormText = "lblUslugaGrijanje"
        Me.lblUslugaGrijanje.Location = New System.Drawing.Point(0, 144)
        Me.lblUslugaGrijanje.Name = "lblUslugaGrijanje"
        Me.lblUslugaGrijanje.Size = New System.Drawing.Size(373, 24)
        Me.lblUslugaGrijanje.TextSize = New System.Drawing.Size(148, 13)
        'lblGrijanjeVC
        Me.lblGrijanjeVC.Control = Me.ComboGrijanjeVrstaCijene
        Me.lblGrijanjeVC.CustomizationFormText = "lblGrijanjeVC"
        Me.lblGrijanjeVC.Location = New System.Drawing.Point(373, 144)
        Me.lblGrijanjeVC.Name = "lblGrijanjeVC"
        Me.lblGrijanjeVC.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblGrijanjeVC.Size = New System.Drawing.Size(257, 24)
        Me.lblGrijanjeVC.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lblGrijanjeVC.TextSize = New System.Drawing.Size(85, 13)
        Me.lblGrijanjeVC.TextToControlDistance = 5
        'lblUslugaHladjenje
        Me.lblUslugaHladjenje.Control = Me.LookUpUslugaHladjenje
        Me.lblUslugaHladjenje.CustomizationFormText = "lblUslugaHladjenje"
        Me.lblUslugaHladjenje.Location = New System.Drawing.Point(0, 168)
        Me.lblUslugaHladjenje.Name = "lblUslugaHladjenje"
        Me.lblUslugaHladjenje.Size = New System.Drawing.Size(373, 24)
        Me.lblUslugaHladjenje.TextSize = New System.Drawing.Size(148, 13)
        'lblHladjenjeVC
        Me.lblHladjenjeVC.Control = Me.ComboHladjenjeVrstaCijene
        Me.lblHladjenjeVC.CustomizationFormText = "lblHladjenjeVC"
        Me.lblHladjenjeVC.Location = New System.Drawing.Point(373, 168)
        Me.lblHladjenjeVC.Name = "lblHladjenjeVC"
        Me.lblHladjenjeVC.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 2, 2, 2)
        Me.lblHladjenjeVC.Size = New System.Drawing.Size(257, 24)
        Me.lblHladjenjeVC.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lblHladjenjeVC.TextSize = New System.Drawing.Size(85, 13)
        Me.lblHladjenjeVC.TextToControlDistance = 5
        'lblUslugaLozUlje
        Me.lblUslugaLozUlje.Control = Me.LookUpUslugaLozUlje
        Me.lblUslugaLozUlje.CustomizationFormText = "lblUslugaLozUlje"
        Me.lblUslugaLozUlje.Location = New System.Drawing.Point(0, 216)
        Me.lblUslugaLozUlje.Name = "lblUslugaLozUlje"
        Me.lblUslugaLozUlje.Size = New System.Drawing.Size(630, 170)
        Me.lblUslugaLozUlje.TextSize = New System.Drawing.Size(148, 13)
        'lblUslugaIR
        Me.lblUslugaIR.Control = Me.LookUpUslugaIR
        Me.lblUslugaIR.CustomizationFormText = "lblUslugaIR"
        Me.lblUslugaIR.Location = New System.Drawing.Point(0, 192)
        Me.lblUslugaIR.Name = "lblUslugaIR"
        Me.lblUslugaIR.Size = New System.Drawing.Size(630, 24)
        Me.lblUslugaIR.TextSize = New System.Drawing.Size(148, 13)
        'LayoutBuild
        Me.LayoutBuild.CustomizationFormText = "LayoutBuild"
        Me.LayoutBuild.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblbtnManager})
        Me.LayoutBuild.Location = New System.Drawing.Point(0, 0)
        Me.LayoutBuild.Name = "LayoutBuild"
        Me.LayoutBuild.Size = New System.Drawing.Size(630, 386)
        'lblbtnManager
        Me.lblbtnManager.Control = Me.bntManager
        Me.lblbtnManager.CustomizationFormText = "LayoutControlItem9"
        Me.lblbtnManager.Location = New System.Drawing.Point(0, 0)
        Me.lblbtnManager.Name = "lblbtnManager"
        Me.lblbtnManager.Size = New System.Drawing.Size(630, 386)
        Me.lblbtnManager.TextSize = New System.Drawing.Size(0, 0)
        Me.lblbtnManager.TextVisible = False
        'lblNazivFirme
        Me.lblNazivFirme.Control = Me.txtNazivFirme
        Me.lblNazivFirme.CustomizationFormText = "lblNazivFirme"
        Me.lblNazivFirme.Location = New System.Drawing.Point(0, 0)
        Me.lblNazivFirme.Name = "lblNazivFirme"
        Me.lblNazivFirme.Size = New System.Drawing.Size(654, 24)
        Me.lblNazivFirme.TextSize = New System.Drawing.Size(148, 13)
        'btnGodine
        Me.btnGodine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGodine.Location = New System.Drawing.Point(680, 359)
        Me.btnGodine.Name = "btnGodine"
        Me.btnGodine.Size = New System.Drawing.Size(96, 32)
        Me.btnGodine.TabIndex = 8
        Me.btnGodine.Text = "posloVne GodinE"
        'MojaFirmaForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 552)
        Me.Controls.Add(Me.btnGodine)
        Me.Controls.Add(Me.pnl)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(790, 580)
        Me.Name = "MojaFirmaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MojaFirmaForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtNazivFirme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupaZaokruzivanje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrupaZaokruzivanje.ResumeLayout(False)
        Me.GrupaZaokruzivanje.PerformLayout()
        CType(Me.spinKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFakturaFormula.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupaPredracunTekst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrupaPredracunTekst.ResumeLayout(False)
        CType(Me.rgPredracunTekst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupaFakturaTekst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrupaFakturaTekst.ResumeLayout(False)
        CType(Me.rgFakturaTekst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupaObracunPlata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrupaObracunPlata.ResumeLayout(False)
        Me.GrupaObracunPlata.PerformLayout()
        CType(Me.txtBrojRadnihSati.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgObracunPlate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLyonessToken.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLyonessSecret.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPracenjeRokova.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLyoness.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpValuta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRTF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatistika.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSUD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJIB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDirektor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWWW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDrzava.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdresa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDobavPrelazni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpKupacPrelazni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEMIKonta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRacun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBanka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDobStr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDobBH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInicDPOPred.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInicDPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenerickiPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpIzlazniPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpKupacFizickoStr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpKupacFizickoBH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpKupacPravnoStr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpKupacPravnoBH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpUslugaIR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpUslugaLozUlje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboHladjenjeVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpUslugaHladjenje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboGrijanjeVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpUslugaGrijanje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboToplaVodaVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpUslugaToplaVoda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboPlinVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpUslugaPlin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboVodaVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpUslugaVoda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboStrujaVrstaCijene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpUslugaStruja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpUslugaRezijskitroskovi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpUslugaProstor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceZatvaranjeHronoloski.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboImgExtenzije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpVrstaFirme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceUSistemuPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVisinaFooter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVisinaHeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDatumNaDokumentima.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNaloziSePrintaju.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureFooter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureHeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutOsnovni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGrad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDrzava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTelefon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWWW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJIB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStatistika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRTF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSUD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDirektor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDomVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLyoness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPracenjeRokova, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLyonessSecret, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLyonessToken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutParametri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFakturaTekst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpPredracunTekst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFakturaFormula, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpZaokruzivanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpObracunPlata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutSlike, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNaloziSePrintaju, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDatumNaDokumentima, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVisinaHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVisinaFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUSistemuPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVrstaFirme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblImgExtenzije, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZatvaranjeHronoloski, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutFinansije, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKupacPravnoBH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKupacPravnoStr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKupacFizickoBH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKupacFizickoStr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIzlazniPDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbnGenerickiPartnerA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGenerickiPartnerMaloprodaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInicDPO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInicDPOPred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDobPravnoBH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDobPravnoStr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBanka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRacun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEMIKonta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKontoKupacPrelazni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKontoDobavPrelazni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutNekretnine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUslugaprostor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUslugaRezijskiTroskovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUslugaStruja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStrujaVC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUslugaVoda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVodaVC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUslugaPlin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPlinVC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUslugaToplaVoda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblToplaVodaVC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUslugaGrijanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGrijanjeVC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUslugaHladjenje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHladjenjeVC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUslugaLozUlje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUslugaIR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutBuild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblbtnManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNazivFirme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
