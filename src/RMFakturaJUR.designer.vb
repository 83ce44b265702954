Partial Public Class RMFakturaJUR
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the LÆeport Designer
    'It can be modified using the LÆeport Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RMFakturaJUR))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldRBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPOREZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldCIJENAPOPUSTBEZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldCIJENABEZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKOL = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNAZIV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSIFRA = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPopust = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldIZNOSBEZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.lblSIFRA = New DevExpress.XtraReports.UI.XRLabel()
        Me.RmIzvjestaji1 = New RMIzvjestaji()
        Me.lblNAZIV = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHFaktura = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblValuta = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPecat = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldValuta = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatumOtpremnice = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtpremnica = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKomercijalist = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjestoIzdavanja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNacinPlacanja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDPO = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKupac = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFaktura = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFiskalni = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrimalac = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFooterFaktura = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblKorisnik = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHNaslovi = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.pnlZag = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblKatBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKOL = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCIJENABEZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPOPUST = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCIJENAPOPUSTBEZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPOREZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblARTIKAL = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCijenaBezCijena = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIZNOSBEZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorezIznos = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHPredefinisano = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblFirmaPIB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRacun1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaSud = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaJIB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaWWW = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaEMail = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaTel = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaZipGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.GFNaslovi = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblRekapitulacijaPoreza = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumIZNOSBEZStavke = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumZaokruzenje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbsZaokruzenje = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumMasaBruto = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumPrelevman = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumTrosarina = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumMasa = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumZapremina = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrelevman = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTrosarina = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZapremina = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMasa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbsZaPlatiti = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumZaPlatiti = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbsUplata = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumUplata = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbsPopust = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumPOPUST = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNapomena = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOsnovica = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPNB = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldOsnovica = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPNB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbsIZNOSSA = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbsPOREZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbsIZNOSBEZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumIZNOSSA = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumPDV = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumIZNOSBEZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHLogo = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.PBTop = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.GHGrupa = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.fldGrupa = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHRTF = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.fldRTF = New DevExpress.XtraReports.UI.XRRichText()
        Me.lblFakturirao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOvlastena = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPreuzeo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFakturirao2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOvlastena2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GFGrupa = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.GFFaktura = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GFLogo = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.PBBottom = New DevExpress.XtraReports.UI.XRPictureBox()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRTF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldRBr, Me.fldPOREZ, Me.fldCIJENAPOPUSTBEZ, Me.fldCIJENABEZ, Me.fldKOL, Me.fldJM, Me.fldNAZIV, Me.fldSIFRA, Me.fldPopust, Me.fldIZNOSBEZ, Me.XrLabel20, Me.XrLabel25})
        Me.Detail.HeightF = 10.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldRBr
        '
        Me.fldRBr.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldRBr.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldRBr.CanGrow = False
        Me.fldRBr.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.RBR")})
        Me.fldRBr.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldRBr.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 0.0!)
        Me.fldRBr.Name = "fldRBr"
        Me.fldRBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldRBr.SizeF = New System.Drawing.SizeF(28.00005!, 9.99998!)
        Me.fldRBr.StylePriority.UseBorders = False
        Me.fldRBr.StylePriority.UseFont = False
        Me.fldRBr.StylePriority.UseTextAlignment = False
        XrSummary7.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldRBr.Summary = XrSummary7
        Me.fldRBr.Text = "fldRBr"
        Me.fldRBr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldPOREZ
        '
        Me.fldPOREZ.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldPOREZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPOREZ.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPOREZ.CanGrow = False
        Me.fldPOREZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.POREZ")})
        Me.fldPOREZ.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPOREZ.LocationFloat = New DevExpress.Utils.PointFloat(650.6349!, 0.0!)
        Me.fldPOREZ.Name = "fldPOREZ"
        Me.fldPOREZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPOREZ.SizeF = New System.Drawing.SizeF(51.84128!, 9.999979!)
        Me.fldPOREZ.StylePriority.UseBorderDashStyle = False
        Me.fldPOREZ.StylePriority.UseBorders = False
        Me.fldPOREZ.StylePriority.UseFont = False
        Me.fldPOREZ.StylePriority.UseTextAlignment = False
        Me.fldPOREZ.Text = "fldPOREZ"
        Me.fldPOREZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldCIJENAPOPUSTBEZ
        '
        Me.fldCIJENAPOPUSTBEZ.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldCIJENAPOPUSTBEZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldCIJENAPOPUSTBEZ.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldCIJENAPOPUSTBEZ.CanGrow = False
        Me.fldCIJENAPOPUSTBEZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.CIJENAPOPUSTBEZ")})
        Me.fldCIJENAPOPUSTBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldCIJENAPOPUSTBEZ.LocationFloat = New DevExpress.Utils.PointFloat(580.6902!, 0.0!)
        Me.fldCIJENAPOPUSTBEZ.Name = "fldCIJENAPOPUSTBEZ"
        Me.fldCIJENAPOPUSTBEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldCIJENAPOPUSTBEZ.SizeF = New System.Drawing.SizeF(49.47916!, 9.99999!)
        Me.fldCIJENAPOPUSTBEZ.StylePriority.UseBorderDashStyle = False
        Me.fldCIJENAPOPUSTBEZ.StylePriority.UseBorders = False
        Me.fldCIJENAPOPUSTBEZ.StylePriority.UseFont = False
        Me.fldCIJENAPOPUSTBEZ.StylePriority.UseTextAlignment = False
        Me.fldCIJENAPOPUSTBEZ.Text = "fldCIJENAPOPUSTBEZ"
        Me.fldCIJENAPOPUSTBEZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldCIJENABEZ
        '
        Me.fldCIJENABEZ.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldCIJENABEZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldCIJENABEZ.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldCIJENABEZ.CanGrow = False
        Me.fldCIJENABEZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.CIJENABEZ")})
        Me.fldCIJENABEZ.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldCIJENABEZ.LocationFloat = New DevExpress.Utils.PointFloat(488.6903!, 0.0!)
        Me.fldCIJENABEZ.Name = "fldCIJENABEZ"
        Me.fldCIJENABEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldCIJENABEZ.SizeF = New System.Drawing.SizeF(55.99994!, 9.99999!)
        Me.fldCIJENABEZ.StylePriority.UseBorderDashStyle = False
        Me.fldCIJENABEZ.StylePriority.UseBorders = False
        Me.fldCIJENABEZ.StylePriority.UseFont = False
        Me.fldCIJENABEZ.StylePriority.UseTextAlignment = False
        Me.fldCIJENABEZ.Text = "fldCIJENABEZ"
        Me.fldCIJENABEZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKOL
        '
        Me.fldKOL.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldKOL.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldKOL.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldKOL.CanGrow = False
        Me.fldKOL.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.KOL")})
        Me.fldKOL.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldKOL.LocationFloat = New DevExpress.Utils.PointFloat(426.2735!, 0.0!)
        Me.fldKOL.Name = "fldKOL"
        Me.fldKOL.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKOL.SizeF = New System.Drawing.SizeF(62.41675!, 9.99999!)
        Me.fldKOL.StylePriority.UseBorderDashStyle = False
        Me.fldKOL.StylePriority.UseBorders = False
        Me.fldKOL.StylePriority.UseFont = False
        Me.fldKOL.StylePriority.UseTextAlignment = False
        Me.fldKOL.Text = "fldKOL"
        Me.fldKOL.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldJM
        '
        Me.fldJM.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldJM.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldJM.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldJM.CanGrow = False
        Me.fldJM.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.ARTIKAL_JM")})
        Me.fldJM.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldJM.LocationFloat = New DevExpress.Utils.PointFloat(397.1694!, 0.0!)
        Me.fldJM.Name = "fldJM"
        Me.fldJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldJM.SizeF = New System.Drawing.SizeF(28.64569!, 9.99999!)
        Me.fldJM.StylePriority.UseBorderDashStyle = False
        Me.fldJM.StylePriority.UseBorders = False
        Me.fldJM.StylePriority.UseFont = False
        Me.fldJM.StylePriority.UseTextAlignment = False
        Me.fldJM.Text = "fldJM"
        Me.fldJM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldNAZIV
        '
        Me.fldNAZIV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldNAZIV.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldNAZIV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.ARTIKAL_NAZIV")})
        Me.fldNAZIV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNAZIV.LocationFloat = New DevExpress.Utils.PointFloat(162.1693!, 0.0!)
        Me.fldNAZIV.Multiline = True
        Me.fldNAZIV.Name = "fldNAZIV"
        Me.fldNAZIV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNAZIV.SizeF = New System.Drawing.SizeF(235.0!, 10.0!)
        Me.fldNAZIV.StylePriority.UseBorderDashStyle = False
        Me.fldNAZIV.StylePriority.UseBorders = False
        Me.fldNAZIV.StylePriority.UseFont = False
        Me.fldNAZIV.Text = "fldNAZIV"
        '
        'fldSIFRA
        '
        Me.fldSIFRA.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldSIFRA.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldSIFRA.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldSIFRA.CanGrow = False
        Me.fldSIFRA.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.ARTIKAL_SIFRA")})
        Me.fldSIFRA.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldSIFRA.LocationFloat = New DevExpress.Utils.PointFloat(28.00007!, 0.0!)
        Me.fldSIFRA.Name = "fldSIFRA"
        Me.fldSIFRA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSIFRA.SizeF = New System.Drawing.SizeF(62.00011!, 9.99999!)
        Me.fldSIFRA.StylePriority.UseBorderDashStyle = False
        Me.fldSIFRA.StylePriority.UseBorders = False
        Me.fldSIFRA.StylePriority.UseFont = False
        Me.fldSIFRA.Text = "88888888"
        '
        'fldPopust
        '
        Me.fldPopust.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldPopust.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPopust.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldPopust.CanGrow = False
        Me.fldPopust.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.POPUSTPOS")})
        Me.fldPopust.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPopust.LocationFloat = New DevExpress.Utils.PointFloat(544.6902!, 0.0!)
        Me.fldPopust.Name = "fldPopust"
        Me.fldPopust.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopust.SizeF = New System.Drawing.SizeF(36.0!, 9.999976!)
        Me.fldPopust.StylePriority.UseBorderDashStyle = False
        Me.fldPopust.StylePriority.UseBorders = False
        Me.fldPopust.StylePriority.UseFont = False
        Me.fldPopust.StylePriority.UseTextAlignment = False
        Me.fldPopust.Text = "fldPopust"
        Me.fldPopust.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldIZNOSBEZ
        '
        Me.fldIZNOSBEZ.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldIZNOSBEZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.fldIZNOSBEZ.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.fldIZNOSBEZ.CanGrow = False
        Me.fldIZNOSBEZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.IZNOSBEZ")})
        Me.fldIZNOSBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldIZNOSBEZ.LocationFloat = New DevExpress.Utils.PointFloat(702.4763!, 0.0!)
        Me.fldIZNOSBEZ.Name = "fldIZNOSBEZ"
        Me.fldIZNOSBEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldIZNOSBEZ.SizeF = New System.Drawing.SizeF(64.35156!, 9.99999!)
        Me.fldIZNOSBEZ.StylePriority.UseBorderDashStyle = False
        Me.fldIZNOSBEZ.StylePriority.UseBorders = False
        Me.fldIZNOSBEZ.StylePriority.UseFont = False
        Me.fldIZNOSBEZ.StylePriority.UseTextAlignment = False
        Me.fldIZNOSBEZ.Text = "fldIZNOSBEZ"
        Me.fldIZNOSBEZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel20
        '
        Me.XrLabel20.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.POREZPOS", "{0:n0}")})
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(630.4821!, 0.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(20.1528!, 9.99998!)
        Me.XrLabel20.StylePriority.UseBorderDashStyle = False
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "XrLabel20"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel25
        '
        Me.XrLabel25.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel25.CanGrow = False
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.ARTIKAL_KAT")})
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(90.00019!, 0.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(72.16912!, 9.999999!)
        Me.XrLabel25.StylePriority.UseBorderDashStyle = False
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UsePadding = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "XrLabel25"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 40.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 40.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSIFRA
        '
        Me.lblSIFRA.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblSIFRA.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSIFRA.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblSIFRA.LocationFloat = New DevExpress.Utils.PointFloat(28.00016!, 20.27181!)
        Me.lblSIFRA.Name = "lblSIFRA"
        Me.lblSIFRA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSIFRA.SizeF = New System.Drawing.SizeF(62.0!, 28.6041!)
        Me.lblSIFRA.StylePriority.UseBorderDashStyle = False
        Me.lblSIFRA.StylePriority.UseBorders = False
        Me.lblSIFRA.StylePriority.UseFont = False
        Me.lblSIFRA.StylePriority.UseTextAlignment = False
        Me.lblSIFRA.Text = "888888889"
        Me.lblSIFRA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblNAZIV
        '
        Me.lblNAZIV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblNAZIV.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblNAZIV.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblNAZIV.LocationFloat = New DevExpress.Utils.PointFloat(162.1693!, 20.27179!)
        Me.lblNAZIV.Name = "lblNAZIV"
        Me.lblNAZIV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNAZIV.SizeF = New System.Drawing.SizeF(235.0!, 28.60412!)
        Me.lblNAZIV.StylePriority.UseBorderDashStyle = False
        Me.lblNAZIV.StylePriority.UseBorders = False
        Me.lblNAZIV.StylePriority.UseFont = False
        Me.lblNAZIV.StylePriority.UseTextAlignment = False
        Me.lblNAZIV.Text = "lblNAZIV"
        Me.lblNAZIV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GHFaktura
        '
        Me.GHFaktura.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblValuta, Me.lblPecat, Me.XrLabel19, Me.XrLabel17, Me.XrLabel4, Me.XrLabel14, Me.XrLabel16, Me.fldValuta, Me.lblDatumOtpremnice, Me.lblOtpremnica, Me.XrLabel11, Me.XrLabel10, Me.lblKomercijalist, Me.lblMjestoIzdavanja, Me.lblNacinPlacanja, Me.lblDPO, Me.lblDatum, Me.XrPanel1, Me.lblKupac, Me.lblFaktura, Me.XrLabel1, Me.lblFiskalni, Me.XrLabel27})
        Me.GHFaktura.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FAZID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHFaktura.HeightF = 174.7501!
        Me.GHFaktura.Level = 2
        Me.GHFaktura.Name = "GHFaktura"
        '
        'lblValuta
        '
        Me.lblValuta.CanGrow = False
        Me.lblValuta.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblValuta.LocationFloat = New DevExpress.Utils.PointFloat(587.6819!, 160.5414!)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblValuta.SizeF = New System.Drawing.SizeF(130.2765!, 14.12506!)
        Me.lblValuta.StylePriority.UseFont = False
        Me.lblValuta.StylePriority.UseTextAlignment = False
        Me.lblValuta.Text = "Valuta"
        Me.lblValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPecat
        '
        Me.lblPecat.Angle = 45.0!
        Me.lblPecat.Font = New System.Drawing.Font("Trebuchet MS", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPecat.ForeColor = System.Drawing.Color.Red
        Me.lblPecat.LocationFloat = New DevExpress.Utils.PointFloat(305.3338!, 16.74992!)
        Me.lblPecat.Name = "lblPecat"
        Me.lblPecat.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPecat.SizeF = New System.Drawing.SizeF(120.4813!, 110.0001!)
        Me.lblPecat.StylePriority.UseFont = False
        Me.lblPecat.StylePriority.UseForeColor = False
        Me.lblPecat.StylePriority.UseTextAlignment = False
        Me.lblPecat.Text = "original"
        Me.lblPecat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel19
        '
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.MJESTOIZDAVANJA")})
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(596.5829!, 110.6667!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(149.3958!, 15.99998!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "XrLabel19"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel17
        '
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.NACINPLACANJA")})
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(596.5828!, 94.66667!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(149.3959!, 15.99998!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "XrLabel17"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.OTPREMNICE")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(117.9019!, 126.75!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(112.6249!, 16.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel14
        '
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.DATUM_OTPREME", "{0:dd.MM.yyyy.}")})
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(117.9019!, 142.75!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(112.6249!, 15.99998!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "XrLabel14"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.KOMERCIJALIST_NAZIV")})
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(596.5829!, 126.6667!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(156.1041!, 15.99995!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "XrLabel16"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldValuta
        '
        Me.fldValuta.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.VALUTA")})
        Me.fldValuta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.fldValuta.LocationFloat = New DevExpress.Utils.PointFloat(717.9584!, 160.625!)
        Me.fldValuta.Name = "fldValuta"
        Me.fldValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldValuta.SizeF = New System.Drawing.SizeF(49.04163!, 14.12506!)
        Me.fldValuta.StylePriority.UseFont = False
        Me.fldValuta.StylePriority.UseTextAlignment = False
        Me.fldValuta.Text = "fldValuta"
        Me.fldValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDatumOtpremnice
        '
        Me.lblDatumOtpremnice.CanGrow = False
        Me.lblDatumOtpremnice.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblDatumOtpremnice.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 142.75!)
        Me.lblDatumOtpremnice.Name = "lblDatumOtpremnice"
        Me.lblDatumOtpremnice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatumOtpremnice.SizeF = New System.Drawing.SizeF(117.9017!, 16.0!)
        Me.lblDatumOtpremnice.StylePriority.UseFont = False
        Me.lblDatumOtpremnice.StylePriority.UseTextAlignment = False
        Me.lblDatumOtpremnice.Text = "lblDatumOtpremnice"
        Me.lblDatumOtpremnice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblOtpremnica
        '
        Me.lblOtpremnica.CanGrow = False
        Me.lblOtpremnica.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblOtpremnica.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 126.75!)
        Me.lblOtpremnica.Name = "lblOtpremnica"
        Me.lblOtpremnica.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtpremnica.SizeF = New System.Drawing.SizeF(117.9017!, 16.0!)
        Me.lblOtpremnica.StylePriority.UseFont = False
        Me.lblOtpremnica.StylePriority.UseTextAlignment = False
        Me.lblOtpremnica.Text = "lblOtpremnica"
        Me.lblOtpremnica.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.DPO", "{0:dd.MM.yyyy.}")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(596.5829!, 78.66669!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.DATDOK", "{0:dd.MM.yyyy.}")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(596.5829!, 62.6667!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblKomercijalist
        '
        Me.lblKomercijalist.CanGrow = False
        Me.lblKomercijalist.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblKomercijalist.LocationFloat = New DevExpress.Utils.PointFloat(494.4995!, 126.6667!)
        Me.lblKomercijalist.Name = "lblKomercijalist"
        Me.lblKomercijalist.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKomercijalist.SizeF = New System.Drawing.SizeF(102.0833!, 16.0!)
        Me.lblKomercijalist.StylePriority.UseFont = False
        Me.lblKomercijalist.StylePriority.UseTextAlignment = False
        Me.lblKomercijalist.Text = "lblKomercijalist"
        Me.lblKomercijalist.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMjestoIzdavanja
        '
        Me.lblMjestoIzdavanja.CanGrow = False
        Me.lblMjestoIzdavanja.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblMjestoIzdavanja.LocationFloat = New DevExpress.Utils.PointFloat(494.4995!, 110.6667!)
        Me.lblMjestoIzdavanja.Name = "lblMjestoIzdavanja"
        Me.lblMjestoIzdavanja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjestoIzdavanja.SizeF = New System.Drawing.SizeF(102.0833!, 16.0!)
        Me.lblMjestoIzdavanja.StylePriority.UseFont = False
        Me.lblMjestoIzdavanja.StylePriority.UseTextAlignment = False
        Me.lblMjestoIzdavanja.Text = "lblMjestoIzdavanja"
        Me.lblMjestoIzdavanja.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNacinPlacanja
        '
        Me.lblNacinPlacanja.CanGrow = False
        Me.lblNacinPlacanja.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblNacinPlacanja.LocationFloat = New DevExpress.Utils.PointFloat(494.4996!, 94.66667!)
        Me.lblNacinPlacanja.Name = "lblNacinPlacanja"
        Me.lblNacinPlacanja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNacinPlacanja.SizeF = New System.Drawing.SizeF(102.0833!, 16.0!)
        Me.lblNacinPlacanja.StylePriority.UseFont = False
        Me.lblNacinPlacanja.StylePriority.UseTextAlignment = False
        Me.lblNacinPlacanja.Text = "lblNacinPlacanja"
        Me.lblNacinPlacanja.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDPO
        '
        Me.lblDPO.CanGrow = False
        Me.lblDPO.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblDPO.LocationFloat = New DevExpress.Utils.PointFloat(494.4995!, 78.66669!)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDPO.SizeF = New System.Drawing.SizeF(102.0833!, 16.0!)
        Me.lblDPO.StylePriority.UseFont = False
        Me.lblDPO.StylePriority.UseTextAlignment = False
        Me.lblDPO.Text = "DPO"
        Me.lblDPO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDatum
        '
        Me.lblDatum.CanGrow = False
        Me.lblDatum.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblDatum.LocationFloat = New DevExpress.Utils.PointFloat(494.4996!, 62.6667!)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatum.SizeF = New System.Drawing.SizeF(102.0833!, 16.0!)
        Me.lblDatum.StylePriority.UseFont = False
        Me.lblDatum.StylePriority.UseTextAlignment = False
        Me.lblDatum.Text = "lblDatum"
        Me.lblDatum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel18, Me.XrLabel9, Me.XrLabel2, Me.XrLabel3, Me.XrLabel6, Me.XrLabel5, Me.XrLabel7})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 16.74999!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(301.0417!, 110.0!)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PARTNER_ULICA")})
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(3.333839!, 19.79171!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(294.9989!, 16.79158!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.Text = "XrLabel18"
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PARTNER_SIFRA")})
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(245.0!, 2.000015!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(53.74982!, 11.0!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PARTNER_NAZIV")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(3.333807!, 2.00003!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(241.6662!, 17.79167!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PARTNER_ZIP")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(3.333807!, 36.58328!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(294.9989!, 17.79167!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PARTNER_TEL")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(2.916765!, 72.16659!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(295.416!, 17.79167!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "XrLabel6"
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PARTNER_JMB")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(2.916765!, 54.3749!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(295.416!, 17.79166!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PARTNER_DRZAVA")})
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(3.333839!, 89.95824!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(295.416!, 16.75001!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "XrLabel7"
        '
        'lblKupac
        '
        Me.lblKupac.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKupac.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblKupac.Name = "lblKupac"
        Me.lblKupac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKupac.SizeF = New System.Drawing.SizeF(241.6667!, 16.75!)
        Me.lblKupac.StylePriority.UseFont = False
        Me.lblKupac.Text = "lblKupac"
        '
        'lblFaktura
        '
        Me.lblFaktura.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblFaktura.LocationFloat = New DevExpress.Utils.PointFloat(494.4995!, 0.0!)
        Me.lblFaktura.Name = "lblFaktura"
        Me.lblFaktura.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFaktura.SizeF = New System.Drawing.SizeF(262.5005!, 31.33334!)
        Me.lblFaktura.StylePriority.UseFont = False
        Me.lblFaktura.StylePriority.UseTextAlignment = False
        Me.lblFaktura.Text = "lblFaktura"
        Me.lblFaktura.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.DOK")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(494.4996!, 31.33334!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(262.5004!, 31.33336!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFiskalni
        '
        Me.lblFiskalni.CanGrow = False
        Me.lblFiskalni.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblFiskalni.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 158.7501!)
        Me.lblFiskalni.Name = "lblFiskalni"
        Me.lblFiskalni.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFiskalni.SizeF = New System.Drawing.SizeF(117.9017!, 16.0!)
        Me.lblFiskalni.StylePriority.UseFont = False
        Me.lblFiskalni.StylePriority.UseTextAlignment = False
        Me.lblFiskalni.Text = "BF"
        Me.lblFiskalni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel27
        '
        Me.XrLabel27.CanGrow = False
        Me.XrLabel27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.ISPORUKA")})
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(117.9019!, 158.7501!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(375.2231!, 15.91638!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "XrLabel27"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPrimalac
        '
        Me.lblPrimalac.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPrimalac.LocationFloat = New DevExpress.Utils.PointFloat(250.3804!, 63.79166!)
        Me.lblPrimalac.Name = "lblPrimalac"
        Me.lblPrimalac.SizeF = New System.Drawing.SizeF(71.72643!, 16.75!)
        Me.lblPrimalac.StylePriority.UseFont = False
        Me.lblPrimalac.Text = "lblPrimalac"
        Me.lblPrimalac.Visible = False
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.BorderWidth = 0.0!
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PRIMALAC_OPIS")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(339.9794!, 55.79163!)
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(153.1456!, 24.75002!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseBorderWidth = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "XrLabel8"
        Me.XrLabel8.Visible = False
        '
        'lblFooterFaktura
        '
        Me.lblFooterFaktura.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Top), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.lblFooterFaktura.CanGrow = False
        Me.lblFooterFaktura.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.lblFooterFaktura.LocationFloat = New DevExpress.Utils.PointFloat(258.5002!, 55.02785!)
        Me.lblFooterFaktura.Name = "lblFooterFaktura"
        Me.lblFooterFaktura.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFooterFaktura.SizeF = New System.Drawing.SizeF(275.2551!, 14.99998!)
        Me.lblFooterFaktura.StylePriority.UseFont = False
        Me.lblFooterFaktura.StylePriority.UseTextAlignment = False
        Me.lblFooterFaktura.Text = "[DOK]"
        Me.lblFooterFaktura.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Top), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(717.9584!, 63.49998!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.RunningBand = Me.GHFaktura
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(46.87494!, 15.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblKorisnik
        '
        Me.lblKorisnik.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Top), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.lblKorisnik.CanGrow = False
        Me.lblKorisnik.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Italic)
        Me.lblKorisnik.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 55.02782!)
        Me.lblKorisnik.Name = "lblKorisnik"
        Me.lblKorisnik.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKorisnik.SizeF = New System.Drawing.SizeF(258.1875!, 15.0!)
        Me.lblKorisnik.StylePriority.UseFont = False
        Me.lblKorisnik.StylePriority.UseTextAlignment = False
        Me.lblKorisnik.Text = "lblKorisnik"
        Me.lblKorisnik.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GHNaslovi
        '
        Me.GHNaslovi.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pnlZag})
        Me.GHNaslovi.HeightF = 50.0!
        Me.GHNaslovi.Level = 1
        Me.GHNaslovi.Name = "GHNaslovi"
        Me.GHNaslovi.RepeatEveryPage = True
        '
        'pnlZag
        '
        Me.pnlZag.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.pnlZag.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblKatBr, Me.lblRBr, Me.lblSIFRA, Me.lblNAZIV, Me.lblJM, Me.lblKOL, Me.lblCIJENABEZ, Me.lblPOPUST, Me.lblCIJENAPOPUSTBEZ, Me.lblPOREZ, Me.lblARTIKAL, Me.lblCijenaBezCijena, Me.lblIZNOSBEZ, Me.XrLabel21, Me.lblPorezIznos})
        Me.pnlZag.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.SizeF = New System.Drawing.SizeF(766.9999!, 50.00001!)
        Me.pnlZag.StylePriority.UseBorders = False
        '
        'lblKatBr
        '
        Me.lblKatBr.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblKatBr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblKatBr.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblKatBr.LocationFloat = New DevExpress.Utils.PointFloat(90.00019!, 20.27179!)
        Me.lblKatBr.Name = "lblKatBr"
        Me.lblKatBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKatBr.SizeF = New System.Drawing.SizeF(72.16912!, 28.6041!)
        Me.lblKatBr.StylePriority.UseBorderDashStyle = False
        Me.lblKatBr.StylePriority.UseBorders = False
        Me.lblKatBr.StylePriority.UseFont = False
        Me.lblKatBr.StylePriority.UseTextAlignment = False
        Me.lblKatBr.Text = "8888888898"
        Me.lblKatBr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblRBr
        '
        Me.lblRBr.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRBr.CanGrow = False
        Me.lblRBr.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblRBr.LocationFloat = New DevExpress.Utils.PointFloat(2.000003!, 2.000003!)
        Me.lblRBr.Name = "lblRBr"
        Me.lblRBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBr.SizeF = New System.Drawing.SizeF(26.00006!, 46.88002!)
        Me.lblRBr.StylePriority.UseBorders = False
        Me.lblRBr.StylePriority.UseFont = False
        Me.lblRBr.StylePriority.UseTextAlignment = False
        Me.lblRBr.Text = "lblRBr"
        Me.lblRBr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblJM
        '
        Me.lblJM.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblJM.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblJM.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblJM.LocationFloat = New DevExpress.Utils.PointFloat(397.1693!, 20.27596!)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJM.SizeF = New System.Drawing.SizeF(29.10419!, 28.60413!)
        Me.lblJM.StylePriority.UseBorderDashStyle = False
        Me.lblJM.StylePriority.UseBorders = False
        Me.lblJM.StylePriority.UseFont = False
        Me.lblJM.StylePriority.UseTextAlignment = False
        Me.lblJM.Text = "lblJM"
        Me.lblJM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKOL
        '
        Me.lblKOL.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblKOL.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblKOL.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblKOL.LocationFloat = New DevExpress.Utils.PointFloat(426.2735!, 2.401034!)
        Me.lblKOL.Name = "lblKOL"
        Me.lblKOL.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKOL.SizeF = New System.Drawing.SizeF(62.41669!, 46.4791!)
        Me.lblKOL.StylePriority.UseBorderDashStyle = False
        Me.lblKOL.StylePriority.UseBorders = False
        Me.lblKOL.StylePriority.UseFont = False
        Me.lblKOL.StylePriority.UseTextAlignment = False
        Me.lblKOL.Text = "lblKOL"
        Me.lblKOL.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCIJENABEZ
        '
        Me.lblCIJENABEZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblCIJENABEZ.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblCIJENABEZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCIJENABEZ.LocationFloat = New DevExpress.Utils.PointFloat(488.6902!, 2.40105!)
        Me.lblCIJENABEZ.Name = "lblCIJENABEZ"
        Me.lblCIJENABEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCIJENABEZ.SizeF = New System.Drawing.SizeF(141.4792!, 17.87497!)
        Me.lblCIJENABEZ.StylePriority.UseBorderDashStyle = False
        Me.lblCIJENABEZ.StylePriority.UseBorders = False
        Me.lblCIJENABEZ.StylePriority.UseFont = False
        Me.lblCIJENABEZ.StylePriority.UseTextAlignment = False
        Me.lblCIJENABEZ.Text = "lblCIJENABEZ"
        Me.lblCIJENABEZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPOPUST
        '
        Me.lblPOPUST.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPOPUST.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPOPUST.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblPOPUST.LocationFloat = New DevExpress.Utils.PointFloat(544.6902!, 20.27596!)
        Me.lblPOPUST.Name = "lblPOPUST"
        Me.lblPOPUST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPOPUST.SizeF = New System.Drawing.SizeF(36.0!, 28.6!)
        Me.lblPOPUST.StylePriority.UseBorderDashStyle = False
        Me.lblPOPUST.StylePriority.UseBorders = False
        Me.lblPOPUST.StylePriority.UseFont = False
        Me.lblPOPUST.StylePriority.UseTextAlignment = False
        Me.lblPOPUST.Text = "Popust %"
        Me.lblPOPUST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCIJENAPOPUSTBEZ
        '
        Me.lblCIJENAPOPUSTBEZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblCIJENAPOPUSTBEZ.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblCIJENAPOPUSTBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCIJENAPOPUSTBEZ.LocationFloat = New DevExpress.Utils.PointFloat(580.6901!, 20.67699!)
        Me.lblCIJENAPOPUSTBEZ.Name = "lblCIJENAPOPUSTBEZ"
        Me.lblCIJENAPOPUSTBEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCIJENAPOPUSTBEZ.SizeF = New System.Drawing.SizeF(49.47919!, 28.19892!)
        Me.lblCIJENAPOPUSTBEZ.StylePriority.UseBorderDashStyle = False
        Me.lblCIJENAPOPUSTBEZ.StylePriority.UseBorders = False
        Me.lblCIJENAPOPUSTBEZ.StylePriority.UseFont = False
        Me.lblCIJENAPOPUSTBEZ.StylePriority.UseTextAlignment = False
        Me.lblCIJENAPOPUSTBEZ.Text = "lblCIJENAPOPUSTBEZ"
        Me.lblCIJENAPOPUSTBEZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPOREZ
        '
        Me.lblPOREZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPOREZ.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPOREZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblPOREZ.LocationFloat = New DevExpress.Utils.PointFloat(630.1694!, 2.40105!)
        Me.lblPOREZ.Name = "lblPOREZ"
        Me.lblPOREZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPOREZ.SizeF = New System.Drawing.SizeF(71.99387!, 17.87497!)
        Me.lblPOREZ.StylePriority.UseBorderDashStyle = False
        Me.lblPOREZ.StylePriority.UseBorders = False
        Me.lblPOREZ.StylePriority.UseFont = False
        Me.lblPOREZ.StylePriority.UseTextAlignment = False
        Me.lblPOREZ.Text = "lblPOREZ"
        Me.lblPOREZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblARTIKAL
        '
        Me.lblARTIKAL.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblARTIKAL.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblARTIKAL.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblARTIKAL.LocationFloat = New DevExpress.Utils.PointFloat(28.00016!, 2.401034!)
        Me.lblARTIKAL.Name = "lblARTIKAL"
        Me.lblARTIKAL.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblARTIKAL.SizeF = New System.Drawing.SizeF(397.8149!, 17.87078!)
        Me.lblARTIKAL.StylePriority.UseBorderDashStyle = False
        Me.lblARTIKAL.StylePriority.UseBorders = False
        Me.lblARTIKAL.StylePriority.UseFont = False
        Me.lblARTIKAL.StylePriority.UseTextAlignment = False
        Me.lblARTIKAL.Text = "lblARTIKAL"
        Me.lblARTIKAL.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCijenaBezCijena
        '
        Me.lblCijenaBezCijena.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblCijenaBezCijena.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblCijenaBezCijena.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCijenaBezCijena.LocationFloat = New DevExpress.Utils.PointFloat(488.6903!, 20.67699!)
        Me.lblCijenaBezCijena.Name = "lblCijenaBezCijena"
        Me.lblCijenaBezCijena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCijenaBezCijena.SizeF = New System.Drawing.SizeF(55.99982!, 28.19892!)
        Me.lblCijenaBezCijena.StylePriority.UseBorderDashStyle = False
        Me.lblCijenaBezCijena.StylePriority.UseBorders = False
        Me.lblCijenaBezCijena.StylePriority.UseFont = False
        Me.lblCijenaBezCijena.StylePriority.UseTextAlignment = False
        Me.lblCijenaBezCijena.Text = "lblCijenaBezCijena"
        Me.lblCijenaBezCijena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblIZNOSBEZ
        '
        Me.lblIZNOSBEZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblIZNOSBEZ.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblIZNOSBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblIZNOSBEZ.LocationFloat = New DevExpress.Utils.PointFloat(702.4763!, 2.401034!)
        Me.lblIZNOSBEZ.Name = "lblIZNOSBEZ"
        Me.lblIZNOSBEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIZNOSBEZ.SizeF = New System.Drawing.SizeF(62.35706!, 46.4791!)
        Me.lblIZNOSBEZ.StylePriority.UseBorderDashStyle = False
        Me.lblIZNOSBEZ.StylePriority.UseBorders = False
        Me.lblIZNOSBEZ.StylePriority.UseFont = False
        Me.lblIZNOSBEZ.StylePriority.UseTextAlignment = False
        Me.lblIZNOSBEZ.Text = "lblIZNOSBEZ"
        Me.lblIZNOSBEZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel21
        '
        Me.XrLabel21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(630.1694!, 20.67293!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(20.46552!, 28.20299!)
        Me.XrLabel21.StylePriority.UseBorderDashStyle = False
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "%"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPorezIznos
        '
        Me.lblPorezIznos.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPorezIznos.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblPorezIznos.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblPorezIznos.LocationFloat = New DevExpress.Utils.PointFloat(650.6349!, 20.27702!)
        Me.lblPorezIznos.Name = "lblPorezIznos"
        Me.lblPorezIznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPorezIznos.SizeF = New System.Drawing.SizeF(51.84119!, 28.59888!)
        Me.lblPorezIznos.StylePriority.UseBorderDashStyle = False
        Me.lblPorezIznos.StylePriority.UseBorders = False
        Me.lblPorezIznos.StylePriority.UseFont = False
        Me.lblPorezIznos.StylePriority.UseTextAlignment = False
        Me.lblPorezIznos.Text = "lblPorezIznos"
        Me.lblPorezIznos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GHPredefinisano
        '
        Me.GHPredefinisano.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFirmaPIB, Me.lblRacun1, Me.lblFirmaSud, Me.lblFirmaJIB, Me.lblFirmaWWW, Me.lblFirmaEMail, Me.lblFirmaTel, Me.lblFirmaZipGrad, Me.lblFirmaAdresa, Me.lblFirmaNaziv, Me.lblPrimalac, Me.XrLabel8})
        Me.GHPredefinisano.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FAZID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHPredefinisano.HeightF = 109.0!
        Me.GHPredefinisano.Level = 3
        Me.GHPredefinisano.Name = "GHPredefinisano"
        '
        'lblFirmaPIB
        '
        Me.lblFirmaPIB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaPIB.LocationFloat = New DevExpress.Utils.PointFloat(551.5628!, 63.79166!)
        Me.lblFirmaPIB.Name = "lblFirmaPIB"
        Me.lblFirmaPIB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaPIB.SizeF = New System.Drawing.SizeF(215.2652!, 16.75!)
        Me.lblFirmaPIB.StylePriority.UseFont = False
        Me.lblFirmaPIB.StylePriority.UseTextAlignment = False
        Me.lblFirmaPIB.Text = "lblFirmaPIB"
        Me.lblFirmaPIB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblRacun1
        '
        Me.lblRacun1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblRacun1.LocationFloat = New DevExpress.Utils.PointFloat(219.4525!, 30.29165!)
        Me.lblRacun1.Name = "lblRacun1"
        Me.lblRacun1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRacun1.SizeF = New System.Drawing.SizeF(332.1103!, 16.75!)
        Me.lblRacun1.StylePriority.UseFont = False
        Me.lblRacun1.StylePriority.UseTextAlignment = False
        Me.lblRacun1.Text = "lblRacun1"
        Me.lblRacun1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFirmaSud
        '
        Me.lblFirmaSud.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaSud.LocationFloat = New DevExpress.Utils.PointFloat(551.3909!, 80.54167!)
        Me.lblFirmaSud.Name = "lblFirmaSud"
        Me.lblFirmaSud.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaSud.SizeF = New System.Drawing.SizeF(215.4372!, 16.74998!)
        Me.lblFirmaSud.StylePriority.UseFont = False
        Me.lblFirmaSud.StylePriority.UseTextAlignment = False
        Me.lblFirmaSud.Text = "lblFirmaSud"
        Me.lblFirmaSud.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFirmaJIB
        '
        Me.lblFirmaJIB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaJIB.LocationFloat = New DevExpress.Utils.PointFloat(551.5628!, 47.04167!)
        Me.lblFirmaJIB.Name = "lblFirmaJIB"
        Me.lblFirmaJIB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaJIB.SizeF = New System.Drawing.SizeF(215.4372!, 16.75!)
        Me.lblFirmaJIB.StylePriority.UseFont = False
        Me.lblFirmaJIB.StylePriority.UseTextAlignment = False
        Me.lblFirmaJIB.Text = "lblFirmaJIB"
        Me.lblFirmaJIB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFirmaWWW
        '
        Me.lblFirmaWWW.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaWWW.LocationFloat = New DevExpress.Utils.PointFloat(551.5628!, 30.29165!)
        Me.lblFirmaWWW.Name = "lblFirmaWWW"
        Me.lblFirmaWWW.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaWWW.SizeF = New System.Drawing.SizeF(215.4372!, 16.75!)
        Me.lblFirmaWWW.StylePriority.UseFont = False
        Me.lblFirmaWWW.StylePriority.UseTextAlignment = False
        Me.lblFirmaWWW.Text = "lblFirmaWWW"
        Me.lblFirmaWWW.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFirmaEMail
        '
        Me.lblFirmaEMail.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaEMail.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 80.54167!)
        Me.lblFirmaEMail.Name = "lblFirmaEMail"
        Me.lblFirmaEMail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaEMail.SizeF = New System.Drawing.SizeF(219.4525!, 16.75!)
        Me.lblFirmaEMail.StylePriority.UseFont = False
        Me.lblFirmaEMail.StylePriority.UseTextAlignment = False
        Me.lblFirmaEMail.Text = "lblFirmaEMail"
        Me.lblFirmaEMail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFirmaTel
        '
        Me.lblFirmaTel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaTel.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 63.79166!)
        Me.lblFirmaTel.Name = "lblFirmaTel"
        Me.lblFirmaTel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaTel.SizeF = New System.Drawing.SizeF(219.4525!, 16.75!)
        Me.lblFirmaTel.StylePriority.UseFont = False
        Me.lblFirmaTel.Text = "lblFirmaTel"
        '
        'lblFirmaZipGrad
        '
        Me.lblFirmaZipGrad.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaZipGrad.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 47.04167!)
        Me.lblFirmaZipGrad.Name = "lblFirmaZipGrad"
        Me.lblFirmaZipGrad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaZipGrad.SizeF = New System.Drawing.SizeF(219.4525!, 16.75!)
        Me.lblFirmaZipGrad.StylePriority.UseFont = False
        Me.lblFirmaZipGrad.Text = "lblFirmaZipGrad"
        '
        'lblFirmaAdresa
        '
        Me.lblFirmaAdresa.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaAdresa.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.29165!)
        Me.lblFirmaAdresa.Name = "lblFirmaAdresa"
        Me.lblFirmaAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaAdresa.SizeF = New System.Drawing.SizeF(219.4525!, 16.75!)
        Me.lblFirmaAdresa.StylePriority.UseFont = False
        Me.lblFirmaAdresa.Text = "lblFirmaAdresa"
        '
        'lblFirmaNaziv
        '
        Me.lblFirmaNaziv.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblFirmaNaziv.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblFirmaNaziv.Name = "lblFirmaNaziv"
        Me.lblFirmaNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaNaziv.SizeF = New System.Drawing.SizeF(767.0!, 30.29167!)
        Me.lblFirmaNaziv.StylePriority.UseFont = False
        Me.lblFirmaNaziv.StylePriority.UseTextAlignment = False
        Me.lblFirmaNaziv.Text = "lblFirmaNaziv"
        Me.lblFirmaNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GFNaslovi
        '
        Me.GFNaslovi.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRekapitulacijaPoreza, Me.XrLabel24, Me.sumIZNOSBEZStavke, Me.sumZaokruzenje, Me.lbsZaokruzenje, Me.sumMasaBruto, Me.sumPrelevman, Me.sumTrosarina, Me.sumMasa, Me.sumZapremina, Me.lblPrelevman, Me.lblTrosarina, Me.lblZapremina, Me.lblMasa, Me.lbsZaPlatiti, Me.sumZaPlatiti, Me.lbsUplata, Me.sumUplata, Me.lbsPopust, Me.sumPOPUST, Me.fldNapomena, Me.lblOsnovica, Me.lblPNB, Me.fldOsnovica, Me.fldPNB, Me.lbsIZNOSSA, Me.lbsPOREZ, Me.lbsIZNOSBEZ, Me.sumIZNOSSA, Me.sumPDV, Me.sumIZNOSBEZ})
        Me.GFNaslovi.HeightF = 159.375!
        Me.GFNaslovi.Level = 1
        Me.GFNaslovi.Name = "GFNaslovi"
        '
        'lblRekapitulacijaPoreza
        '
        Me.lblRekapitulacijaPoreza.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblRekapitulacijaPoreza.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblRekapitulacijaPoreza.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.lblRekapitulacijaPoreza.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 92.0!)
        Me.lblRekapitulacijaPoreza.Multiline = True
        Me.lblRekapitulacijaPoreza.Name = "lblRekapitulacijaPoreza"
        Me.lblRekapitulacijaPoreza.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRekapitulacijaPoreza.SizeF = New System.Drawing.SizeF(291.0627!, 48.00008!)
        Me.lblRekapitulacijaPoreza.StylePriority.UseBorderDashStyle = False
        Me.lblRekapitulacijaPoreza.StylePriority.UseBorders = False
        Me.lblRekapitulacijaPoreza.StylePriority.UseFont = False
        Me.lblRekapitulacijaPoreza.Text = "lblRekapitulacijaPoreza" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "drugi red" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "treci red"
        '
        'XrLabel24
        '
        Me.XrLabel24.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(766.8333!, 6.0!)
        Me.XrLabel24.StylePriority.UseBorders = False
        '
        'sumIZNOSBEZStavke
        '
        Me.sumIZNOSBEZStavke.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.IZNOSBEZ")})
        Me.sumIZNOSBEZStavke.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumIZNOSBEZStavke.LocationFloat = New DevExpress.Utils.PointFloat(646.1217!, 68.00016!)
        Me.sumIZNOSBEZStavke.Name = "sumIZNOSBEZStavke"
        Me.sumIZNOSBEZStavke.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumIZNOSBEZStavke.SizeF = New System.Drawing.SizeF(110.8783!, 9.999999!)
        Me.sumIZNOSBEZStavke.StylePriority.UseFont = False
        Me.sumIZNOSBEZStavke.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumIZNOSBEZStavke.Summary = XrSummary8
        Me.sumIZNOSBEZStavke.Text = "fldIZNOSBEZ"
        Me.sumIZNOSBEZStavke.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.sumIZNOSBEZStavke.Visible = False
        '
        'sumZaokruzenje
        '
        Me.sumZaokruzenje.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumZaokruzenje.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.sumZaokruzenje.LocationFloat = New DevExpress.Utils.PointFloat(551.391!, 68.00016!)
        Me.sumZaokruzenje.Name = "sumZaokruzenje"
        Me.sumZaokruzenje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumZaokruzenje.SizeF = New System.Drawing.SizeF(85.45807!, 12.0!)
        Me.sumZaokruzenje.StylePriority.UseBorders = False
        Me.sumZaokruzenje.StylePriority.UseFont = False
        Me.sumZaokruzenje.StylePriority.UseTextAlignment = False
        Me.sumZaokruzenje.Text = "sumZaokruzenje"
        Me.sumZaokruzenje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.sumZaokruzenje.Visible = False
        '
        'lbsZaokruzenje
        '
        Me.lbsZaokruzenje.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lbsZaokruzenje.LocationFloat = New DevExpress.Utils.PointFloat(635.9794!, 84.37513!)
        Me.lbsZaokruzenje.Name = "lbsZaokruzenje"
        Me.lbsZaokruzenje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbsZaokruzenje.SizeF = New System.Drawing.SizeF(128.854!, 12.0!)
        Me.lbsZaokruzenje.StylePriority.UseFont = False
        Me.lbsZaokruzenje.StylePriority.UseTextAlignment = False
        Me.lbsZaokruzenje.Text = "lbsZaokruzenje"
        Me.lbsZaokruzenje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lbsZaokruzenje.Visible = False
        '
        'sumMasaBruto
        '
        Me.sumMasaBruto.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.sumMasaBruto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.MASABRUTO")})
        Me.sumMasaBruto.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.sumMasaBruto.LocationFloat = New DevExpress.Utils.PointFloat(198.6799!, 53.5417!)
        Me.sumMasaBruto.Name = "sumMasaBruto"
        Me.sumMasaBruto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumMasaBruto.SizeF = New System.Drawing.SizeF(81.90347!, 12.45835!)
        Me.sumMasaBruto.StylePriority.UseFont = False
        XrSummary11.FormatString = "{0:n2}"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumMasaBruto.Summary = XrSummary11
        Me.sumMasaBruto.Text = "sumMasaBruto"
        '
        'sumPrelevman
        '
        Me.sumPrelevman.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.sumPrelevman.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PRELEVMAN", "{0:n2}")})
        Me.sumPrelevman.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumPrelevman.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 78.00014!)
        Me.sumPrelevman.Name = "sumPrelevman"
        Me.sumPrelevman.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumPrelevman.SizeF = New System.Drawing.SizeF(96.59657!, 12.00002!)
        Me.sumPrelevman.StylePriority.UseFont = False
        XrSummary12.FormatString = "{0:n2}"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumPrelevman.Summary = XrSummary12
        Me.sumPrelevman.Text = "sumPrelevman"
        '
        'sumTrosarina
        '
        Me.sumTrosarina.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.sumTrosarina.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.TROSARINA", "{0:n2}")})
        Me.sumTrosarina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumTrosarina.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 66.00012!)
        Me.sumTrosarina.Name = "sumTrosarina"
        Me.sumTrosarina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumTrosarina.SizeF = New System.Drawing.SizeF(96.59657!, 12.00002!)
        Me.sumTrosarina.StylePriority.UseFont = False
        XrSummary13.FormatString = "{0:n2}"
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumTrosarina.Summary = XrSummary13
        Me.sumTrosarina.Text = "sumTrosarina"
        '
        'sumMasa
        '
        Me.sumMasa.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.sumMasa.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.MASA", "{0:n2}")})
        Me.sumMasa.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumMasa.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 53.54176!)
        Me.sumMasa.Name = "sumMasa"
        Me.sumMasa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumMasa.SizeF = New System.Drawing.SizeF(96.59657!, 12.45832!)
        Me.sumMasa.StylePriority.UseFont = False
        XrSummary14.FormatString = "{0:n2}"
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumMasa.Summary = XrSummary14
        Me.sumMasa.Text = "sumMasa"
        '
        'sumZapremina
        '
        Me.sumZapremina.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.sumZapremina.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.ZAPREMINA", "{0:n2}")})
        Me.sumZapremina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumZapremina.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 42.00008!)
        Me.sumZapremina.Name = "sumZapremina"
        Me.sumZapremina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumZapremina.SizeF = New System.Drawing.SizeF(96.59657!, 11.54166!)
        Me.sumZapremina.StylePriority.UseFont = False
        XrSummary15.FormatString = "{0:n2}"
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumZapremina.Summary = XrSummary15
        Me.sumZapremina.Text = "sumZapremina"
        '
        'lblPrelevman
        '
        Me.lblPrelevman.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblPrelevman.CanGrow = False
        Me.lblPrelevman.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblPrelevman.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 78.00014!)
        Me.lblPrelevman.Name = "lblPrelevman"
        Me.lblPrelevman.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrelevman.SizeF = New System.Drawing.SizeF(102.0834!, 12.00002!)
        Me.lblPrelevman.StylePriority.UseFont = False
        Me.lblPrelevman.StylePriority.UseTextAlignment = False
        Me.lblPrelevman.Text = "lblPrelevman"
        Me.lblPrelevman.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblTrosarina
        '
        Me.lblTrosarina.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblTrosarina.CanGrow = False
        Me.lblTrosarina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblTrosarina.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 66.00012!)
        Me.lblTrosarina.Name = "lblTrosarina"
        Me.lblTrosarina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTrosarina.SizeF = New System.Drawing.SizeF(102.0833!, 12.00002!)
        Me.lblTrosarina.StylePriority.UseFont = False
        Me.lblTrosarina.StylePriority.UseTextAlignment = False
        Me.lblTrosarina.Text = "lblTrosarina"
        Me.lblTrosarina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblZapremina
        '
        Me.lblZapremina.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblZapremina.CanGrow = False
        Me.lblZapremina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblZapremina.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 42.00008!)
        Me.lblZapremina.Name = "lblZapremina"
        Me.lblZapremina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZapremina.SizeF = New System.Drawing.SizeF(102.0834!, 12.00001!)
        Me.lblZapremina.StylePriority.UseFont = False
        Me.lblZapremina.StylePriority.UseTextAlignment = False
        Me.lblZapremina.Text = "lblZapremina"
        Me.lblZapremina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMasa
        '
        Me.lblMasa.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblMasa.CanGrow = False
        Me.lblMasa.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblMasa.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 54.0001!)
        Me.lblMasa.Name = "lblMasa"
        Me.lblMasa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMasa.SizeF = New System.Drawing.SizeF(102.0833!, 12.0!)
        Me.lblMasa.StylePriority.UseFont = False
        Me.lblMasa.StylePriority.UseTextAlignment = False
        Me.lblMasa.Text = "lblMasa"
        Me.lblMasa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lbsZaPlatiti
        '
        Me.lbsZaPlatiti.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lbsZaPlatiti.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lbsZaPlatiti.LocationFloat = New DevExpress.Utils.PointFloat(552.5!, 54.00009!)
        Me.lbsZaPlatiti.Name = "lbsZaPlatiti"
        Me.lbsZaPlatiti.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbsZaPlatiti.SizeF = New System.Drawing.SizeF(128.8542!, 12.0!)
        Me.lbsZaPlatiti.StylePriority.UseFont = False
        Me.lbsZaPlatiti.StylePriority.UseTextAlignment = False
        Me.lbsZaPlatiti.Text = "lbsZaPlatiti"
        Me.lbsZaPlatiti.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'sumZaPlatiti
        '
        Me.sumZaPlatiti.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.sumZaPlatiti.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumZaPlatiti.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.sumZaPlatiti.LocationFloat = New DevExpress.Utils.PointFloat(681.3749!, 54.00009!)
        Me.sumZaPlatiti.Name = "sumZaPlatiti"
        Me.sumZaPlatiti.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumZaPlatiti.SizeF = New System.Drawing.SizeF(85.45837!, 12.00001!)
        Me.sumZaPlatiti.StylePriority.UseBorders = False
        Me.sumZaPlatiti.StylePriority.UseFont = False
        Me.sumZaPlatiti.StylePriority.UseTextAlignment = False
        Me.sumZaPlatiti.Text = "sumZaPlatiti"
        Me.sumZaPlatiti.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lbsUplata
        '
        Me.lbsUplata.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lbsUplata.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lbsUplata.LocationFloat = New DevExpress.Utils.PointFloat(552.5!, 42.00011!)
        Me.lbsUplata.Name = "lbsUplata"
        Me.lbsUplata.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbsUplata.SizeF = New System.Drawing.SizeF(128.8542!, 12.0!)
        Me.lbsUplata.StylePriority.UseFont = False
        Me.lbsUplata.StylePriority.UseTextAlignment = False
        Me.lbsUplata.Text = "lbsUplata"
        Me.lbsUplata.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'sumUplata
        '
        Me.sumUplata.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.sumUplata.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumUplata.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.UPLATA", "{0:n2}")})
        Me.sumUplata.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.sumUplata.LocationFloat = New DevExpress.Utils.PointFloat(681.37!, 42.00011!)
        Me.sumUplata.Name = "sumUplata"
        Me.sumUplata.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumUplata.SizeF = New System.Drawing.SizeF(85.45801!, 11.99998!)
        Me.sumUplata.StylePriority.UseBorders = False
        Me.sumUplata.StylePriority.UseFont = False
        Me.sumUplata.StylePriority.UseTextAlignment = False
        Me.sumUplata.Text = "sumUplata"
        Me.sumUplata.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lbsPopust
        '
        Me.lbsPopust.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lbsPopust.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lbsPopust.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.00006!)
        Me.lbsPopust.Name = "lbsPopust"
        Me.lbsPopust.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbsPopust.SizeF = New System.Drawing.SizeF(102.0833!, 12.0!)
        Me.lbsPopust.StylePriority.UseFont = False
        Me.lbsPopust.StylePriority.UseTextAlignment = False
        Me.lbsPopust.Text = "lbsPopust"
        Me.lbsPopust.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sumPOPUST
        '
        Me.sumPOPUST.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.sumPOPUST.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.POPUST_IZNOS")})
        Me.sumPOPUST.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.sumPOPUST.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 30.00006!)
        Me.sumPOPUST.Name = "sumPOPUST"
        Me.sumPOPUST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumPOPUST.SizeF = New System.Drawing.SizeF(96.59652!, 12.0!)
        Me.sumPOPUST.StylePriority.UseFont = False
        Me.sumPOPUST.StylePriority.UseTextAlignment = False
        XrSummary16.FormatString = "{0:n2}"
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumPOPUST.Summary = XrSummary16
        Me.sumPOPUST.Text = "sumPOPUST"
        Me.sumPOPUST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldNapomena
        '
        Me.fldNapomena.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.NAPOMENA")})
        Me.fldNapomena.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNapomena.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 143.0!)
        Me.fldNapomena.Multiline = True
        Me.fldNapomena.Name = "fldNapomena"
        Me.fldNapomena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNapomena.SizeF = New System.Drawing.SizeF(551.5627!, 16.37496!)
        Me.fldNapomena.StylePriority.UseFont = False
        Me.fldNapomena.Text = "fldNapomena"
        '
        'lblOsnovica
        '
        Me.lblOsnovica.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblOsnovica.CanGrow = False
        Me.lblOsnovica.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblOsnovica.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.00004!)
        Me.lblOsnovica.Name = "lblOsnovica"
        Me.lblOsnovica.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOsnovica.SizeF = New System.Drawing.SizeF(102.0834!, 12.0!)
        Me.lblOsnovica.StylePriority.UseFont = False
        Me.lblOsnovica.StylePriority.UseTextAlignment = False
        Me.lblOsnovica.Text = "lblOsnovica"
        Me.lblOsnovica.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPNB
        '
        Me.lblPNB.CanGrow = False
        Me.lblPNB.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblPNB.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 6.000018!)
        Me.lblPNB.Name = "lblPNB"
        Me.lblPNB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPNB.SizeF = New System.Drawing.SizeF(102.0833!, 12.0!)
        Me.lblPNB.StylePriority.UseFont = False
        Me.lblPNB.StylePriority.UseTextAlignment = False
        Me.lblPNB.Text = "lblPNB"
        Me.lblPNB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldOsnovica
        '
        Me.fldOsnovica.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldOsnovica.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.OSNOVICA", "{0:n2}")})
        Me.fldOsnovica.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldOsnovica.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 18.00004!)
        Me.fldOsnovica.Name = "fldOsnovica"
        Me.fldOsnovica.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldOsnovica.SizeF = New System.Drawing.SizeF(96.5967!, 12.0!)
        Me.fldOsnovica.StylePriority.UseFont = False
        XrSummary17.FormatString = "{0:n2}"
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldOsnovica.Summary = XrSummary17
        Me.fldOsnovica.Text = "fldOsnovica"
        '
        'fldPNB
        '
        Me.fldPNB.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PNB")})
        Me.fldPNB.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPNB.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 6.000018!)
        Me.fldPNB.Name = "fldPNB"
        Me.fldPNB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPNB.SizeF = New System.Drawing.SizeF(242.618!, 12.0!)
        Me.fldPNB.StylePriority.UseFont = False
        Me.fldPNB.Text = "fldPNB"
        '
        'lbsIZNOSSA
        '
        Me.lbsIZNOSSA.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lbsIZNOSSA.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lbsIZNOSSA.LocationFloat = New DevExpress.Utils.PointFloat(552.5!, 30.0!)
        Me.lbsIZNOSSA.Name = "lbsIZNOSSA"
        Me.lbsIZNOSSA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbsIZNOSSA.SizeF = New System.Drawing.SizeF(128.8542!, 12.0!)
        Me.lbsIZNOSSA.StylePriority.UseFont = False
        Me.lbsIZNOSSA.StylePriority.UseTextAlignment = False
        Me.lbsIZNOSSA.Text = "lbsIZNOSSA"
        Me.lbsIZNOSSA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lbsPOREZ
        '
        Me.lbsPOREZ.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lbsPOREZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lbsPOREZ.LocationFloat = New DevExpress.Utils.PointFloat(552.5!, 18.0!)
        Me.lbsPOREZ.Name = "lbsPOREZ"
        Me.lbsPOREZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbsPOREZ.SizeF = New System.Drawing.SizeF(128.8542!, 12.0!)
        Me.lbsPOREZ.StylePriority.UseFont = False
        Me.lbsPOREZ.StylePriority.UseTextAlignment = False
        Me.lbsPOREZ.Text = "lbsPOREZ"
        Me.lbsPOREZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lbsIZNOSBEZ
        '
        Me.lbsIZNOSBEZ.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lbsIZNOSBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lbsIZNOSBEZ.LocationFloat = New DevExpress.Utils.PointFloat(552.5!, 6.0!)
        Me.lbsIZNOSBEZ.Name = "lbsIZNOSBEZ"
        Me.lbsIZNOSBEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbsIZNOSBEZ.SizeF = New System.Drawing.SizeF(128.854!, 12.0!)
        Me.lbsIZNOSBEZ.StylePriority.UseFont = False
        Me.lbsIZNOSBEZ.StylePriority.UseTextAlignment = False
        Me.lbsIZNOSBEZ.Text = "lbsIZNOSBEZ"
        Me.lbsIZNOSBEZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'sumIZNOSSA
        '
        Me.sumIZNOSSA.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.sumIZNOSSA.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumIZNOSSA.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.IZNOSSA")})
        Me.sumIZNOSSA.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.sumIZNOSSA.LocationFloat = New DevExpress.Utils.PointFloat(681.37!, 30.00004!)
        Me.sumIZNOSSA.Name = "sumIZNOSSA"
        Me.sumIZNOSSA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumIZNOSSA.SizeF = New System.Drawing.SizeF(85.45819!, 12.0!)
        Me.sumIZNOSSA.StylePriority.UseBorders = False
        Me.sumIZNOSSA.StylePriority.UseFont = False
        Me.sumIZNOSSA.StylePriority.UseTextAlignment = False
        XrSummary18.FormatString = "{0:n2}"
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumIZNOSSA.Summary = XrSummary18
        Me.sumIZNOSSA.Text = "fldIZNOSSA"
        Me.sumIZNOSSA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'sumPDV
        '
        Me.sumPDV.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.sumPDV.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumPDV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.POREZ_PRECIZNI")})
        Me.sumPDV.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.sumPDV.LocationFloat = New DevExpress.Utils.PointFloat(681.3749!, 18.00006!)
        Me.sumPDV.Name = "sumPDV"
        Me.sumPDV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumPDV.SizeF = New System.Drawing.SizeF(85.45837!, 11.99998!)
        Me.sumPDV.StylePriority.UseBorders = False
        Me.sumPDV.StylePriority.UseFont = False
        Me.sumPDV.StylePriority.UseTextAlignment = False
        XrSummary19.FormatString = "{0:n2}"
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumPDV.Summary = XrSummary19
        Me.sumPDV.Text = "sumPDV"
        Me.sumPDV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'sumIZNOSBEZ
        '
        Me.sumIZNOSBEZ.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.sumIZNOSBEZ.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumIZNOSBEZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.IZNOSBEZ")})
        Me.sumIZNOSBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.sumIZNOSBEZ.LocationFloat = New DevExpress.Utils.PointFloat(681.37!, 6.00001!)
        Me.sumIZNOSBEZ.Name = "sumIZNOSBEZ"
        Me.sumIZNOSBEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumIZNOSBEZ.SizeF = New System.Drawing.SizeF(85.45837!, 12.0!)
        Me.sumIZNOSBEZ.StylePriority.UseBorders = False
        Me.sumIZNOSBEZ.StylePriority.UseFont = False
        Me.sumIZNOSBEZ.StylePriority.UseTextAlignment = False
        XrSummary20.FormatString = "{0:n2}"
        XrSummary20.IgnoreNullValues = True
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumIZNOSBEZ.Summary = XrSummary20
        Me.sumIZNOSBEZ.Text = "sumIZNOSBEZ"
        Me.sumIZNOSBEZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GHLogo
        '
        Me.GHLogo.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.PBTop})
        Me.GHLogo.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FAZID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHLogo.HeightF = 121.0!
        Me.GHLogo.Level = 4
        Me.GHLogo.Name = "GHLogo"
        '
        'PBTop
        '
        Me.PBTop.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PBTop.BorderWidth = 0.0!
        Me.PBTop.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.PBTop.Name = "PBTop"
        Me.PBTop.SizeF = New System.Drawing.SizeF(766.9999!, 110.0!)
        Me.PBTop.StylePriority.UseBorders = False
        Me.PBTop.StylePriority.UseBorderWidth = False
        '
        'GHGrupa
        '
        Me.GHGrupa.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldGrupa})
        Me.GHGrupa.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ARTIKAL_GRUPA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHGrupa.HeightF = 22.00001!
        Me.GHGrupa.Name = "GHGrupa"
        Me.GHGrupa.Visible = False
        '
        'fldGrupa
        '
        Me.fldGrupa.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldGrupa.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.ARTIKAL_GRUPA")})
        Me.fldGrupa.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldGrupa.LocationFloat = New DevExpress.Utils.PointFloat(0.1721064!, 2.119276E-05!)
        Me.fldGrupa.Name = "fldGrupa"
        Me.fldGrupa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldGrupa.SizeF = New System.Drawing.SizeF(766.8279!, 21.99999!)
        Me.fldGrupa.StylePriority.UseBorders = False
        Me.fldGrupa.StylePriority.UseFont = False
        Me.fldGrupa.StylePriority.UseTextAlignment = False
        Me.fldGrupa.Text = "fldGrupa"
        Me.fldGrupa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GHRTF
        '
        Me.GHRTF.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldRTF})
        Me.GHRTF.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FAZID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHRTF.HeightF = 109.0!
        Me.GHRTF.Level = 5
        Me.GHRTF.Name = "GHRTF"
        '
        'fldRTF
        '
        Me.fldRTF.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.fldRTF.Name = "fldRTF"
        Me.fldRTF.SerializableRtfString = resources.GetString("fldRTF.SerializableRtfString")
        Me.fldRTF.SizeF = New System.Drawing.SizeF(767.0!, 100.0!)
        '
        'lblFakturirao
        '
        Me.lblFakturirao.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblFakturirao.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblFakturirao.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFakturirao.CanGrow = False
        Me.lblFakturirao.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFakturirao.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 16.45832!)
        Me.lblFakturirao.Name = "lblFakturirao"
        Me.lblFakturirao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFakturirao.SizeF = New System.Drawing.SizeF(203.125!, 16.75!)
        Me.lblFakturirao.StylePriority.UseBorderDashStyle = False
        Me.lblFakturirao.StylePriority.UseBorders = False
        Me.lblFakturirao.StylePriority.UseFont = False
        Me.lblFakturirao.StylePriority.UseTextAlignment = False
        Me.lblFakturirao.Text = "lblFakturirao"
        Me.lblFakturirao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblOvlastena
        '
        Me.lblOvlastena.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblOvlastena.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblOvlastena.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblOvlastena.CanGrow = False
        Me.lblOvlastena.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblOvlastena.LocationFloat = New DevExpress.Utils.PointFloat(290.0!, 16.45831!)
        Me.lblOvlastena.Name = "lblOvlastena"
        Me.lblOvlastena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOvlastena.SizeF = New System.Drawing.SizeF(203.125!, 16.75!)
        Me.lblOvlastena.StylePriority.UseBorderDashStyle = False
        Me.lblOvlastena.StylePriority.UseBorders = False
        Me.lblOvlastena.StylePriority.UseFont = False
        Me.lblOvlastena.StylePriority.UseTextAlignment = False
        Me.lblOvlastena.Text = "lblOvlastena"
        Me.lblOvlastena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPreuzeo
        '
        Me.lblPreuzeo.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblPreuzeo.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPreuzeo.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPreuzeo.CanGrow = False
        Me.lblPreuzeo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblPreuzeo.LocationFloat = New DevExpress.Utils.PointFloat(563.875!, 16.45848!)
        Me.lblPreuzeo.Name = "lblPreuzeo"
        Me.lblPreuzeo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPreuzeo.SizeF = New System.Drawing.SizeF(203.125!, 16.75!)
        Me.lblPreuzeo.StylePriority.UseBorderDashStyle = False
        Me.lblPreuzeo.StylePriority.UseBorders = False
        Me.lblPreuzeo.StylePriority.UseFont = False
        Me.lblPreuzeo.StylePriority.UseTextAlignment = False
        Me.lblPreuzeo.Text = "lblPreuzeo"
        Me.lblPreuzeo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFakturirao2
        '
        Me.lblFakturirao2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblFakturirao2.CanGrow = False
        Me.lblFakturirao2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFakturirao2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 33.20832!)
        Me.lblFakturirao2.Name = "lblFakturirao2"
        Me.lblFakturirao2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFakturirao2.SizeF = New System.Drawing.SizeF(203.125!, 16.75!)
        Me.lblFakturirao2.StylePriority.UseFont = False
        Me.lblFakturirao2.StylePriority.UseTextAlignment = False
        Me.lblFakturirao2.Text = "lblFakturirao2"
        Me.lblFakturirao2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblOvlastena2
        '
        Me.lblOvlastena2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblOvlastena2.CanGrow = False
        Me.lblOvlastena2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblOvlastena2.LocationFloat = New DevExpress.Utils.PointFloat(290.0!, 33.20832!)
        Me.lblOvlastena2.Name = "lblOvlastena2"
        Me.lblOvlastena2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOvlastena2.SizeF = New System.Drawing.SizeF(203.125!, 16.75!)
        Me.lblOvlastena2.StylePriority.UseFont = False
        Me.lblOvlastena2.StylePriority.UseTextAlignment = False
        Me.lblOvlastena2.Text = "lblOvlastena2"
        Me.lblOvlastena2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GFGrupa
        '
        Me.GFGrupa.HeightF = 0.0!
        Me.GFGrupa.Name = "GFGrupa"
        '
        'GFFaktura
        '
        Me.GFFaktura.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFakturirao2, Me.lblFakturirao, Me.lblOvlastena, Me.lblPreuzeo, Me.lblOvlastena2, Me.lblKorisnik, Me.lblFooterFaktura, Me.XrPageInfo1})
        Me.GFFaktura.HeightF = 80.02783!
        Me.GFFaktura.Level = 2
        Me.GFFaktura.Name = "GFFaktura"
        Me.GFFaktura.PrintAtBottom = True
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1})
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel26, Me.XrLabel23, Me.XrLabel22, Me.XrLabel15})
        Me.Detail1.HeightF = 11.0!
        Me.Detail1.Name = "Detail1"
        '
        'XrLabel26
        '
        Me.XrLabel26.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel26.CanGrow = False
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 7.0!)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(1.999998!, 0.0!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(100.0833!, 11.0!)
        Me.XrLabel26.StylePriority.UseBorderDashStyle = False
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        '
        'XrLabel23
        '
        Me.XrLabel23.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel23.CanGrow = False
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(764.8333!, 0.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(2.0!, 11.0!)
        Me.XrLabel23.StylePriority.UseBorders = False
        '
        'XrLabel22
        '
        Me.XrLabel22.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel22.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel22.CanGrow = False
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(2.0!, 11.0!)
        Me.XrLabel22.StylePriority.UseBorders = False
        '
        'XrLabel15
        '
        Me.XrLabel15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.DODATNIOPIS")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 0.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(662.7501!, 11.0!)
        Me.XrLabel15.StylePriority.UseBorderDashStyle = False
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UsePadding = False
        Me.XrLabel15.Text = "XrLabel15"
        '
        'GFLogo
        '
        Me.GFLogo.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.PBBottom})
        Me.GFLogo.HeightF = 110.0!
        Me.GFLogo.Level = 3
        Me.GFLogo.Name = "GFLogo"
        Me.GFLogo.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        Me.GFLogo.PrintAtBottom = True
        '
        'PBBottom
        '
        Me.PBBottom.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PBBottom.BorderWidth = 0.0!
        Me.PBBottom.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.PBBottom.Name = "PBBottom"
        Me.PBBottom.SizeF = New System.Drawing.SizeF(766.8333!, 110.0!)
        Me.PBBottom.StylePriority.UseBorders = False
        Me.PBBottom.StylePriority.UseBorderWidth = False
        '
        'RMFakturaJUR
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GHFaktura, Me.GHNaslovi, Me.GHPredefinisano, Me.GFNaslovi, Me.GHLogo, Me.GHGrupa, Me.GHRTF, Me.GFGrupa, Me.GFFaktura, Me.DetailReport, Me.GFLogo})
        Me.DataMember = "Faktura"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "20.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRTF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
