Partial Class RMNarudzbe
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldRBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldIZNOSSA = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldCIJENAPOPUSTSA = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldCIJENASA = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.lblSIFRA = New DevExpress.XtraReports.UI.XRLabel()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.lblNAZIV = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHFaktura = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblOznaka = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldValuta = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKomercijalist = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjestoIzdavanja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNacinPlacanja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrimalac = New DevExpress.XtraReports.UI.XRLabel()
        Me.pnlPrimalac = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKupac = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFaktura = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblKorisnik = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHNaslovi = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.pnlZag = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblRBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKOL = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCIJENABEZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPOPUST = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCIJENAPOPUSTBEZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPOREZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIZNOSSA = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblARTIKAL = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCIJENASA = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCijenaSaCijena = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCijenaPopustSa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCijenaBezCijena = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIZNOSBEZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorezIznos = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHPredefinisano = New DevExpress.XtraReports.UI.GroupHeaderBand()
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
        Me.GFGrupa = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.GFFaktura = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GFLogo = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.PBBottom = New DevExpress.XtraReports.UI.XRPictureBox()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldRBr, Me.fldIZNOSSA, Me.fldCIJENAPOPUSTSA, Me.fldCIJENASA, Me.fldPOREZ, Me.fldCIJENAPOPUSTBEZ, Me.fldCIJENABEZ, Me.fldKOL, Me.fldJM, Me.fldNAZIV, Me.fldSIFRA, Me.fldPopust, Me.fldIZNOSBEZ, Me.XrLabel20})
        Me.Detail.HeightF = 10.00001!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldRBr
        '
        Me.fldRBr.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldRBr.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldRBr.CanGrow = False
        Me.fldRBr.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.RBR")})
        Me.fldRBr.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldRBr.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 0.0!)
        Me.fldRBr.Name = "fldRBr"
        Me.fldRBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldRBr.SizeF = New System.Drawing.SizeF(20.3124!, 9.999998!)
        Me.fldRBr.StylePriority.UseBorders = False
        Me.fldRBr.StylePriority.UseFont = False
        Me.fldRBr.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldRBr.Summary = XrSummary1
        Me.fldRBr.Text = "fldRBr"
        Me.fldRBr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'fldIZNOSSA
        '
        Me.fldIZNOSSA.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldIZNOSSA.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.fldIZNOSSA.CanGrow = False
        Me.fldIZNOSSA.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.IZNOSSA")})
        Me.fldIZNOSSA.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldIZNOSSA.LocationFloat = New DevExpress.Utils.PointFloat(719.9168!, 0.0!)
        Me.fldIZNOSSA.Name = "fldIZNOSSA"
        Me.fldIZNOSSA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldIZNOSSA.SizeF = New System.Drawing.SizeF(67.08282!, 10.0!)
        Me.fldIZNOSSA.StylePriority.UseBorders = False
        Me.fldIZNOSSA.StylePriority.UseFont = False
        Me.fldIZNOSSA.StylePriority.UseTextAlignment = False
        Me.fldIZNOSSA.Text = "fldIZNOSSA"
        Me.fldIZNOSSA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldCIJENAPOPUSTSA
        '
        Me.fldCIJENAPOPUSTSA.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldCIJENAPOPUSTSA.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldCIJENAPOPUSTSA.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldCIJENAPOPUSTSA.CanGrow = False
        Me.fldCIJENAPOPUSTSA.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.CIJENAPOPUSTSA")})
        Me.fldCIJENAPOPUSTSA.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldCIJENAPOPUSTSA.LocationFloat = New DevExpress.Utils.PointFloat(605.3925!, 0.0!)
        Me.fldCIJENAPOPUSTSA.Name = "fldCIJENAPOPUSTSA"
        Me.fldCIJENAPOPUSTSA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldCIJENAPOPUSTSA.SizeF = New System.Drawing.SizeF(49.68744!, 10.0!)
        Me.fldCIJENAPOPUSTSA.StylePriority.UseBorderDashStyle = False
        Me.fldCIJENAPOPUSTSA.StylePriority.UseBorders = False
        Me.fldCIJENAPOPUSTSA.StylePriority.UseFont = False
        Me.fldCIJENAPOPUSTSA.StylePriority.UseTextAlignment = False
        Me.fldCIJENAPOPUSTSA.Text = "fldCIJENAPOPUSTSA"
        Me.fldCIJENAPOPUSTSA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldCIJENASA
        '
        Me.fldCIJENASA.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldCIJENASA.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldCIJENASA.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldCIJENASA.CanGrow = False
        Me.fldCIJENASA.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.CIJENASA")})
        Me.fldCIJENASA.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldCIJENASA.LocationFloat = New DevExpress.Utils.PointFloat(554.8692!, 0.0!)
        Me.fldCIJENASA.Name = "fldCIJENASA"
        Me.fldCIJENASA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldCIJENASA.SizeF = New System.Drawing.SizeF(50.52325!, 10.0!)
        Me.fldCIJENASA.StylePriority.UseBorderDashStyle = False
        Me.fldCIJENASA.StylePriority.UseBorders = False
        Me.fldCIJENASA.StylePriority.UseFont = False
        Me.fldCIJENASA.StylePriority.UseTextAlignment = False
        Me.fldCIJENASA.Text = "fldCIJENASA"
        Me.fldCIJENASA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldPOREZ
        '
        Me.fldPOREZ.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldPOREZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPOREZ.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldPOREZ.CanGrow = False
        Me.fldPOREZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.POREZ")})
        Me.fldPOREZ.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPOREZ.LocationFloat = New DevExpress.Utils.PointFloat(503.028!, 0.0!)
        Me.fldPOREZ.Name = "fldPOREZ"
        Me.fldPOREZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPOREZ.SizeF = New System.Drawing.SizeF(51.84128!, 9.999999!)
        Me.fldPOREZ.StylePriority.UseBorderDashStyle = False
        Me.fldPOREZ.StylePriority.UseBorders = False
        Me.fldPOREZ.StylePriority.UseFont = False
        Me.fldPOREZ.StylePriority.UseTextAlignment = False
        Me.fldPOREZ.Text = "fldPOREZ"
        Me.fldPOREZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldCIJENAPOPUSTBEZ
        '
        Me.fldCIJENAPOPUSTBEZ.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldCIJENAPOPUSTBEZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldCIJENAPOPUSTBEZ.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldCIJENAPOPUSTBEZ.CanGrow = False
        Me.fldCIJENAPOPUSTBEZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.CIJENAPOPUSTBEZ")})
        Me.fldCIJENAPOPUSTBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldCIJENAPOPUSTBEZ.LocationFloat = New DevExpress.Utils.PointFloat(433.0834!, 0.0!)
        Me.fldCIJENAPOPUSTBEZ.Name = "fldCIJENAPOPUSTBEZ"
        Me.fldCIJENAPOPUSTBEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldCIJENAPOPUSTBEZ.SizeF = New System.Drawing.SizeF(49.47919!, 10.0!)
        Me.fldCIJENAPOPUSTBEZ.StylePriority.UseBorderDashStyle = False
        Me.fldCIJENAPOPUSTBEZ.StylePriority.UseBorders = False
        Me.fldCIJENAPOPUSTBEZ.StylePriority.UseFont = False
        Me.fldCIJENAPOPUSTBEZ.StylePriority.UseTextAlignment = False
        Me.fldCIJENAPOPUSTBEZ.Text = "fldCIJENAPOPUSTBEZ"
        Me.fldCIJENAPOPUSTBEZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldCIJENABEZ
        '
        Me.fldCIJENABEZ.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldCIJENABEZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldCIJENABEZ.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldCIJENABEZ.CanGrow = False
        Me.fldCIJENABEZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.CIJENABEZ")})
        Me.fldCIJENABEZ.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldCIJENABEZ.LocationFloat = New DevExpress.Utils.PointFloat(334.75!, 0.0!)
        Me.fldCIJENABEZ.Name = "fldCIJENABEZ"
        Me.fldCIJENABEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldCIJENABEZ.SizeF = New System.Drawing.SizeF(58.3334!, 10.0!)
        Me.fldCIJENABEZ.StylePriority.UseBorderDashStyle = False
        Me.fldCIJENABEZ.StylePriority.UseBorders = False
        Me.fldCIJENABEZ.StylePriority.UseFont = False
        Me.fldCIJENABEZ.StylePriority.UseTextAlignment = False
        Me.fldCIJENABEZ.Text = "fldCIJENABEZ"
        Me.fldCIJENABEZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldKOL
        '
        Me.fldKOL.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldKOL.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldKOL.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldKOL.CanGrow = False
        Me.fldKOL.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.KOL")})
        Me.fldKOL.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldKOL.LocationFloat = New DevExpress.Utils.PointFloat(280.5833!, 0.0!)
        Me.fldKOL.Name = "fldKOL"
        Me.fldKOL.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKOL.SizeF = New System.Drawing.SizeF(54.16669!, 10.0!)
        Me.fldKOL.StylePriority.UseBorderDashStyle = False
        Me.fldKOL.StylePriority.UseBorders = False
        Me.fldKOL.StylePriority.UseFont = False
        Me.fldKOL.StylePriority.UseTextAlignment = False
        Me.fldKOL.Text = "fldKOL"
        Me.fldKOL.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldJM
        '
        Me.fldJM.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldJM.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldJM.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldJM.CanGrow = False
        Me.fldJM.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.ARTIKAL_JM")})
        Me.fldJM.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldJM.LocationFloat = New DevExpress.Utils.PointFloat(251.4792!, 0.0!)
        Me.fldJM.Name = "fldJM"
        Me.fldJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldJM.SizeF = New System.Drawing.SizeF(29.10413!, 10.0!)
        Me.fldJM.StylePriority.UseBorderDashStyle = False
        Me.fldJM.StylePriority.UseBorders = False
        Me.fldJM.StylePriority.UseFont = False
        Me.fldJM.StylePriority.UseTextAlignment = False
        Me.fldJM.Text = "fldJM"
        Me.fldJM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'fldNAZIV
        '
        Me.fldNAZIV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldNAZIV.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldNAZIV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.ARTIKAL_NAZIV")})
        Me.fldNAZIV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNAZIV.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 0.0!)
        Me.fldNAZIV.Multiline = True
        Me.fldNAZIV.Name = "fldNAZIV"
        Me.fldNAZIV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNAZIV.SizeF = New System.Drawing.SizeF(149.3958!, 10.0!)
        Me.fldNAZIV.StylePriority.UseBorderDashStyle = False
        Me.fldNAZIV.StylePriority.UseBorders = False
        Me.fldNAZIV.StylePriority.UseFont = False
        Me.fldNAZIV.Text = "fldNAZIV"
        '
        'fldSIFRA
        '
        Me.fldSIFRA.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldSIFRA.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldSIFRA.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldSIFRA.CanGrow = False
        Me.fldSIFRA.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.ARTIKAL_SIFRA")})
        Me.fldSIFRA.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldSIFRA.LocationFloat = New DevExpress.Utils.PointFloat(20.31247!, 0.0!)
        Me.fldSIFRA.Name = "fldSIFRA"
        Me.fldSIFRA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSIFRA.SizeF = New System.Drawing.SizeF(81.77084!, 10.0!)
        Me.fldSIFRA.StylePriority.UseBorderDashStyle = False
        Me.fldSIFRA.StylePriority.UseBorders = False
        Me.fldSIFRA.StylePriority.UseFont = False
        Me.fldSIFRA.Text = "fldSIFRA"
        '
        'fldPopust
        '
        Me.fldPopust.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldPopust.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPopust.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldPopust.CanGrow = False
        Me.fldPopust.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.POPUSTPOS")})
        Me.fldPopust.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPopust.LocationFloat = New DevExpress.Utils.PointFloat(393.0834!, 0.0!)
        Me.fldPopust.Name = "fldPopust"
        Me.fldPopust.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopust.SizeF = New System.Drawing.SizeF(40.0!, 9.999999!)
        Me.fldPopust.StylePriority.UseBorderDashStyle = False
        Me.fldPopust.StylePriority.UseBorders = False
        Me.fldPopust.StylePriority.UseFont = False
        Me.fldPopust.StylePriority.UseTextAlignment = False
        Me.fldPopust.Text = "fldPopust"
        Me.fldPopust.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldIZNOSBEZ
        '
        Me.fldIZNOSBEZ.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldIZNOSBEZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldIZNOSBEZ.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.fldIZNOSBEZ.CanGrow = False
        Me.fldIZNOSBEZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.IZNOSBEZ")})
        Me.fldIZNOSBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldIZNOSBEZ.LocationFloat = New DevExpress.Utils.PointFloat(655.08!, 0.0!)
        Me.fldIZNOSBEZ.Name = "fldIZNOSBEZ"
        Me.fldIZNOSBEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldIZNOSBEZ.SizeF = New System.Drawing.SizeF(64.83673!, 10.0!)
        Me.fldIZNOSBEZ.StylePriority.UseBorderDashStyle = False
        Me.fldIZNOSBEZ.StylePriority.UseBorders = False
        Me.fldIZNOSBEZ.StylePriority.UseFont = False
        Me.fldIZNOSBEZ.StylePriority.UseTextAlignment = False
        Me.fldIZNOSBEZ.Text = "fldIZNOSBEZ"
        Me.fldIZNOSBEZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel20
        '
        Me.XrLabel20.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrLabel20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.POREZPOS", "{0:n0}")})
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(482.8752!, 0.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(20.1528!, 9.999997!)
        Me.XrLabel20.StylePriority.UseBorderDashStyle = False
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "XrLabel20"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 40.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 40.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblSIFRA
        '
        Me.lblSIFRA.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblSIFRA.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblSIFRA.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblSIFRA.LocationFloat = New DevExpress.Utils.PointFloat(20.31242!, 20.27593!)
        Me.lblSIFRA.Name = "lblSIFRA"
        Me.lblSIFRA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSIFRA.SizeF = New System.Drawing.SizeF(81.77088!, 28.6041!)
        Me.lblSIFRA.StylePriority.UseBorderDashStyle = False
        Me.lblSIFRA.StylePriority.UseBorders = False
        Me.lblSIFRA.StylePriority.UseFont = False
        Me.lblSIFRA.StylePriority.UseTextAlignment = False
        Me.lblSIFRA.Text = "1234567890123"
        Me.lblSIFRA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblNAZIV
        '
        Me.lblNAZIV.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblNAZIV.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblNAZIV.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblNAZIV.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 20.27593!)
        Me.lblNAZIV.Name = "lblNAZIV"
        Me.lblNAZIV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNAZIV.SizeF = New System.Drawing.SizeF(149.3958!, 28.60413!)
        Me.lblNAZIV.StylePriority.UseBorderDashStyle = False
        Me.lblNAZIV.StylePriority.UseBorders = False
        Me.lblNAZIV.StylePriority.UseFont = False
        Me.lblNAZIV.StylePriority.UseTextAlignment = False
        Me.lblNAZIV.Text = "lblNAZIV"
        Me.lblNAZIV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GHFaktura
        '
        Me.GHFaktura.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblOznaka, Me.XrLabel19, Me.XrLabel17, Me.XrLabel16, Me.fldValuta, Me.XrLabel10, Me.lblKomercijalist, Me.lblMjestoIzdavanja, Me.lblNacinPlacanja, Me.lblDatum, Me.lblPrimalac, Me.pnlPrimalac, Me.XrPanel1, Me.lblKupac, Me.lblFaktura, Me.XrLabel1})
        Me.GHFaktura.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FAZID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHFaktura.HeightF = 241.0001!
        Me.GHFaktura.Level = 2
        Me.GHFaktura.Name = "GHFaktura"
        '
        'lblOznaka
        '
        Me.lblOznaka.Angle = 45.0!
        Me.lblOznaka.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblOznaka.LocationFloat = New DevExpress.Utils.PointFloat(305.3338!, 16.75002!)
        Me.lblOznaka.Name = "lblOznaka"
        Me.lblOznaka.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOznaka.SizeF = New System.Drawing.SizeF(164.3126!, 127.9167!)
        Me.lblOznaka.StylePriority.UseFont = False
        Me.lblOznaka.StylePriority.UseTextAlignment = False
        Me.lblOznaka.Text = "lblOznaka"
        Me.lblOznaka.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel19
        '
        Me.XrLabel19.CanGrow = False
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.MJESTOIZDAVANJA")})
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 179.5417!)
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
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.NACINPLACANJA")})
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 163.5417!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(149.3959!, 15.99998!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "XrLabel17"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.KOMERCIJALIST_NAZIV")})
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 195.5418!)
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
        Me.fldValuta.LocationFloat = New DevExpress.Utils.PointFloat(685.3958!, 226.875!)
        Me.fldValuta.Name = "fldValuta"
        Me.fldValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldValuta.SizeF = New System.Drawing.SizeF(100.0!, 14.12506!)
        Me.fldValuta.StylePriority.UseFont = False
        Me.fldValuta.StylePriority.UseTextAlignment = False
        Me.fldValuta.Text = "fldValuta"
        Me.fldValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel10
        '
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.DATDOK", "{0:dd.MM.yyyy.}")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 146.875!)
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
        Me.lblKomercijalist.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 195.5417!)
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
        Me.lblMjestoIzdavanja.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 179.5417!)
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
        Me.lblNacinPlacanja.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 163.5417!)
        Me.lblNacinPlacanja.Name = "lblNacinPlacanja"
        Me.lblNacinPlacanja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNacinPlacanja.SizeF = New System.Drawing.SizeF(102.0833!, 16.0!)
        Me.lblNacinPlacanja.StylePriority.UseFont = False
        Me.lblNacinPlacanja.StylePriority.UseTextAlignment = False
        Me.lblNacinPlacanja.Text = "lblNacinPlacanja"
        Me.lblNacinPlacanja.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDatum
        '
        Me.lblDatum.CanGrow = False
        Me.lblDatum.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblDatum.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 146.875!)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatum.SizeF = New System.Drawing.SizeF(102.0833!, 16.0!)
        Me.lblDatum.StylePriority.UseFont = False
        Me.lblDatum.StylePriority.UseTextAlignment = False
        Me.lblDatum.Text = "lblDatum"
        Me.lblDatum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPrimalac
        '
        Me.lblPrimalac.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPrimalac.LocationFloat = New DevExpress.Utils.PointFloat(482.8752!, 0.0!)
        Me.lblPrimalac.Name = "lblPrimalac"
        Me.lblPrimalac.SizeF = New System.Drawing.SizeF(298.8333!, 16.75!)
        Me.lblPrimalac.StylePriority.UseFont = False
        Me.lblPrimalac.Text = "lblPrimalac"
        '
        'pnlPrimalac
        '
        Me.pnlPrimalac.Borders = CType(((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.All), DevExpress.XtraPrinting.BorderSide)
        Me.pnlPrimalac.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8})
        Me.pnlPrimalac.LocationFloat = New DevExpress.Utils.PointFloat(482.8752!, 16.75!)
        Me.pnlPrimalac.Name = "pnlPrimalac"
        Me.pnlPrimalac.SizeF = New System.Drawing.SizeF(301.0416!, 117.7083!)
        Me.pnlPrimalac.StylePriority.UseBorders = False
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.BorderWidth = 0.0!
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PRIMALAC_OPIS")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(4.0!, 13.00003!)
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(287.0416!, 94.70828!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseBorderWidth = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "XrLabel8"
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = CType(((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.All), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel25, Me.XrLabel9, Me.XrLabel2, Me.XrLabel3, Me.XrLabel6, Me.XrLabel5, Me.XrLabel7})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 16.75!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(301.0417!, 117.7083!)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel25.CanGrow = False
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PARTNER_ULICA")})
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(3.333791!, 30.79168!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(294.9989!, 14.83339!)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.Text = "XrLabel25"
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
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PARTNER_NAZIV")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(3.333776!, 13.00001!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(295.4161!, 17.79167!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PARTNER_ZIP")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(3.333791!, 45.62511!)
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
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PARTNER_TEL")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(2.916749!, 81.20836!)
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
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PARTNER_JMB")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(2.916749!, 63.41674!)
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
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PARTNER_DRZAVA")})
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(3.333791!, 99.0!)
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
        Me.lblFaktura.CanGrow = False
        Me.lblFaktura.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblFaktura.LocationFloat = New DevExpress.Utils.PointFloat(258.1875!, 163.5417!)
        Me.lblFaktura.Name = "lblFaktura"
        Me.lblFaktura.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFaktura.SizeF = New System.Drawing.SizeF(262.5005!, 31.33334!)
        Me.lblFaktura.StylePriority.UseFont = False
        Me.lblFaktura.StylePriority.UseTextAlignment = False
        Me.lblFaktura.Text = "lblFaktura"
        Me.lblFaktura.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.DOK")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(258.1875!, 195.5417!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(262.5004!, 31.33336!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel18
        '
        Me.XrLabel18.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.DOK")})
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(305.3338!, 0.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(203.1251!, 14.9999!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "XrLabel18"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(660.3716!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.RunningBand = Me.GHFaktura
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(126.6284!, 15.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'lblKorisnik
        '
        Me.lblKorisnik.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblKorisnik.CanGrow = False
        Me.lblKorisnik.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Italic)
        Me.lblKorisnik.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblKorisnik.Name = "lblKorisnik"
        Me.lblKorisnik.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKorisnik.SizeF = New System.Drawing.SizeF(258.1875!, 15.0!)
        Me.lblKorisnik.StylePriority.UseFont = False
        Me.lblKorisnik.StylePriority.UseTextAlignment = False
        Me.lblKorisnik.Text = "lblKorisnik"
        Me.lblKorisnik.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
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
        Me.pnlZag.Borders = CType(((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.All), DevExpress.XtraPrinting.BorderSide)
        Me.pnlZag.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRBr, Me.lblSIFRA, Me.lblNAZIV, Me.lblJM, Me.lblKOL, Me.lblCIJENABEZ, Me.lblPOPUST, Me.lblCIJENAPOPUSTBEZ, Me.lblPOREZ, Me.lblIZNOSSA, Me.lblARTIKAL, Me.lblCIJENASA, Me.lblCijenaSaCijena, Me.lblCijenaPopustSa, Me.lblCijenaBezCijena, Me.lblIZNOSBEZ, Me.XrLabel21, Me.lblPorezIznos})
        Me.pnlZag.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.pnlZag.Name = "pnlZag"
        Me.pnlZag.SizeF = New System.Drawing.SizeF(786.9999!, 50.0!)
        Me.pnlZag.StylePriority.UseBorders = False
        '
        'lblRBr
        '
        Me.lblRBr.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRBr.CanGrow = False
        Me.lblRBr.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblRBr.LocationFloat = New DevExpress.Utils.PointFloat(1.999998!, 2.0!)
        Me.lblRBr.Name = "lblRBr"
        Me.lblRBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBr.SizeF = New System.Drawing.SizeF(18.31246!, 46.88002!)
        Me.lblRBr.StylePriority.UseBorders = False
        Me.lblRBr.StylePriority.UseFont = False
        Me.lblRBr.StylePriority.UseTextAlignment = False
        Me.lblRBr.Text = "lblRBr"
        Me.lblRBr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJM
        '
        Me.lblJM.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblJM.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblJM.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblJM.LocationFloat = New DevExpress.Utils.PointFloat(251.4792!, 20.27589!)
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
        Me.lblKOL.LocationFloat = New DevExpress.Utils.PointFloat(280.5833!, 2.400954!)
        Me.lblKOL.Name = "lblKOL"
        Me.lblKOL.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKOL.SizeF = New System.Drawing.SizeF(54.16672!, 46.4791!)
        Me.lblKOL.StylePriority.UseBorderDashStyle = False
        Me.lblKOL.StylePriority.UseBorders = False
        Me.lblKOL.StylePriority.UseFont = False
        Me.lblKOL.StylePriority.UseTextAlignment = False
        Me.lblKOL.Text = "lblKOL"
        Me.lblKOL.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCIJENABEZ
        '
        Me.lblCIJENABEZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblCIJENABEZ.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblCIJENABEZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCIJENABEZ.LocationFloat = New DevExpress.Utils.PointFloat(334.7499!, 1.999998!)
        Me.lblCIJENABEZ.Name = "lblCIJENABEZ"
        Me.lblCIJENABEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCIJENABEZ.SizeF = New System.Drawing.SizeF(147.8126!, 17.87497!)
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
        Me.lblPOPUST.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblPOPUST.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblPOPUST.LocationFloat = New DevExpress.Utils.PointFloat(393.0834!, 20.27601!)
        Me.lblPOPUST.Name = "lblPOPUST"
        Me.lblPOPUST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPOPUST.SizeF = New System.Drawing.SizeF(40.0!, 28.6!)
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
        Me.lblCIJENAPOPUSTBEZ.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblCIJENAPOPUSTBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCIJENAPOPUSTBEZ.LocationFloat = New DevExpress.Utils.PointFloat(433.0833!, 20.27601!)
        Me.lblCIJENAPOPUSTBEZ.Name = "lblCIJENAPOPUSTBEZ"
        Me.lblCIJENAPOPUSTBEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCIJENAPOPUSTBEZ.SizeF = New System.Drawing.SizeF(49.47916!, 28.60406!)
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
        Me.lblPOREZ.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblPOREZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblPOREZ.LocationFloat = New DevExpress.Utils.PointFloat(482.5626!, 2.000003!)
        Me.lblPOREZ.Name = "lblPOREZ"
        Me.lblPOREZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPOREZ.SizeF = New System.Drawing.SizeF(71.99387!, 18.27592!)
        Me.lblPOREZ.StylePriority.UseBorderDashStyle = False
        Me.lblPOREZ.StylePriority.UseBorders = False
        Me.lblPOREZ.StylePriority.UseFont = False
        Me.lblPOREZ.StylePriority.UseTextAlignment = False
        Me.lblPOREZ.Text = "lblPOREZ"
        Me.lblPOREZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblIZNOSSA
        '
        Me.lblIZNOSSA.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblIZNOSSA.CanGrow = False
        Me.lblIZNOSSA.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblIZNOSSA.LocationFloat = New DevExpress.Utils.PointFloat(719.9168!, 2.000003!)
        Me.lblIZNOSSA.Name = "lblIZNOSSA"
        Me.lblIZNOSSA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIZNOSSA.SizeF = New System.Drawing.SizeF(65.479!, 46.47908!)
        Me.lblIZNOSSA.StylePriority.UseBorders = False
        Me.lblIZNOSSA.StylePriority.UseFont = False
        Me.lblIZNOSSA.StylePriority.UseTextAlignment = False
        Me.lblIZNOSSA.Text = "lblIZNOSSA"
        Me.lblIZNOSSA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblARTIKAL
        '
        Me.lblARTIKAL.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblARTIKAL.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblARTIKAL.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblARTIKAL.LocationFloat = New DevExpress.Utils.PointFloat(20.31242!, 2.400891!)
        Me.lblARTIKAL.Name = "lblARTIKAL"
        Me.lblARTIKAL.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblARTIKAL.SizeF = New System.Drawing.SizeF(260.2708!, 17.87503!)
        Me.lblARTIKAL.StylePriority.UseBorderDashStyle = False
        Me.lblARTIKAL.StylePriority.UseBorders = False
        Me.lblARTIKAL.StylePriority.UseFont = False
        Me.lblARTIKAL.StylePriority.UseTextAlignment = False
        Me.lblARTIKAL.Text = "lblARTIKAL"
        Me.lblARTIKAL.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCIJENASA
        '
        Me.lblCIJENASA.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblCIJENASA.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblCIJENASA.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCIJENASA.LocationFloat = New DevExpress.Utils.PointFloat(554.8691!, 2.000003!)
        Me.lblCIJENASA.Name = "lblCIJENASA"
        Me.lblCIJENASA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCIJENASA.SizeF = New System.Drawing.SizeF(100.2109!, 18.27601!)
        Me.lblCIJENASA.StylePriority.UseBorderDashStyle = False
        Me.lblCIJENASA.StylePriority.UseBorders = False
        Me.lblCIJENASA.StylePriority.UseFont = False
        Me.lblCIJENASA.StylePriority.UseTextAlignment = False
        Me.lblCIJENASA.Text = "lblCIJENASA"
        Me.lblCIJENASA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCijenaSaCijena
        '
        Me.lblCijenaSaCijena.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblCijenaSaCijena.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblCijenaSaCijena.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCijenaSaCijena.LocationFloat = New DevExpress.Utils.PointFloat(554.8691!, 20.27601!)
        Me.lblCijenaSaCijena.Name = "lblCijenaSaCijena"
        Me.lblCijenaSaCijena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCijenaSaCijena.SizeF = New System.Drawing.SizeF(50.52325!, 28.20409!)
        Me.lblCijenaSaCijena.StylePriority.UseBorderDashStyle = False
        Me.lblCijenaSaCijena.StylePriority.UseBorders = False
        Me.lblCijenaSaCijena.StylePriority.UseFont = False
        Me.lblCijenaSaCijena.StylePriority.UseTextAlignment = False
        Me.lblCijenaSaCijena.Text = "lblCijenaSaCijena"
        Me.lblCijenaSaCijena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCijenaPopustSa
        '
        Me.lblCijenaPopustSa.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblCijenaPopustSa.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblCijenaPopustSa.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCijenaPopustSa.LocationFloat = New DevExpress.Utils.PointFloat(605.3925!, 20.27601!)
        Me.lblCijenaPopustSa.Name = "lblCijenaPopustSa"
        Me.lblCijenaPopustSa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCijenaPopustSa.SizeF = New System.Drawing.SizeF(49.68762!, 28.20409!)
        Me.lblCijenaPopustSa.StylePriority.UseBorderDashStyle = False
        Me.lblCijenaPopustSa.StylePriority.UseBorders = False
        Me.lblCijenaPopustSa.StylePriority.UseFont = False
        Me.lblCijenaPopustSa.StylePriority.UseTextAlignment = False
        Me.lblCijenaPopustSa.Text = "lblCijenaPopustSa"
        Me.lblCijenaPopustSa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCijenaBezCijena
        '
        Me.lblCijenaBezCijena.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblCijenaBezCijena.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblCijenaBezCijena.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCijenaBezCijena.LocationFloat = New DevExpress.Utils.PointFloat(334.7499!, 20.27601!)
        Me.lblCijenaBezCijena.Name = "lblCijenaBezCijena"
        Me.lblCijenaBezCijena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCijenaBezCijena.SizeF = New System.Drawing.SizeF(58.33344!, 28.60406!)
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
        Me.lblIZNOSBEZ.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblIZNOSBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblIZNOSBEZ.LocationFloat = New DevExpress.Utils.PointFloat(655.08!, 1.999998!)
        Me.lblIZNOSBEZ.Name = "lblIZNOSBEZ"
        Me.lblIZNOSBEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIZNOSBEZ.SizeF = New System.Drawing.SizeF(64.83673!, 46.4791!)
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
        Me.XrLabel21.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(482.8752!, 20.27601!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(20.15268!, 28.59997!)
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
        Me.lblPorezIznos.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblPorezIznos.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblPorezIznos.LocationFloat = New DevExpress.Utils.PointFloat(503.028!, 20.27601!)
        Me.lblPorezIznos.Name = "lblPorezIznos"
        Me.lblPorezIznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPorezIznos.SizeF = New System.Drawing.SizeF(51.84119!, 28.60002!)
        Me.lblPorezIznos.StylePriority.UseBorderDashStyle = False
        Me.lblPorezIznos.StylePriority.UseBorders = False
        Me.lblPorezIznos.StylePriority.UseFont = False
        Me.lblPorezIznos.StylePriority.UseTextAlignment = False
        Me.lblPorezIznos.Text = "lblPorezIznos"
        Me.lblPorezIznos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GHPredefinisano
        '
        Me.GHPredefinisano.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRacun1, Me.lblFirmaSud, Me.lblFirmaJIB, Me.lblFirmaWWW, Me.lblFirmaEMail, Me.lblFirmaTel, Me.lblFirmaZipGrad, Me.lblFirmaAdresa, Me.lblFirmaNaziv})
        Me.GHPredefinisano.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FAZID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHPredefinisano.HeightF = 109.0!
        Me.GHPredefinisano.Level = 3
        Me.GHPredefinisano.Name = "GHPredefinisano"
        '
        'lblRacun1
        '
        Me.lblRacun1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblRacun1.LocationFloat = New DevExpress.Utils.PointFloat(229.4525!, 30.29165!)
        Me.lblRacun1.Name = "lblRacun1"
        Me.lblRacun1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRacun1.SizeF = New System.Drawing.SizeF(332.381!, 16.75!)
        Me.lblRacun1.StylePriority.UseFont = False
        Me.lblRacun1.StylePriority.UseTextAlignment = False
        Me.lblRacun1.Text = "lblRacun1"
        Me.lblRacun1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblFirmaSud
        '
        Me.lblFirmaSud.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaSud.LocationFloat = New DevExpress.Utils.PointFloat(571.146!, 63.79166!)
        Me.lblFirmaSud.Name = "lblFirmaSud"
        Me.lblFirmaSud.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaSud.SizeF = New System.Drawing.SizeF(215.4372!, 16.74998!)
        Me.lblFirmaSud.StylePriority.UseFont = False
        Me.lblFirmaSud.StylePriority.UseTextAlignment = False
        Me.lblFirmaSud.Text = "lblFirmaSud"
        Me.lblFirmaSud.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFirmaJIB
        '
        Me.lblFirmaJIB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaJIB.LocationFloat = New DevExpress.Utils.PointFloat(571.146!, 47.04167!)
        Me.lblFirmaJIB.Name = "lblFirmaJIB"
        Me.lblFirmaJIB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaJIB.SizeF = New System.Drawing.SizeF(215.4372!, 16.75!)
        Me.lblFirmaJIB.StylePriority.UseFont = False
        Me.lblFirmaJIB.StylePriority.UseTextAlignment = False
        Me.lblFirmaJIB.Text = "lblFirmaJIB"
        Me.lblFirmaJIB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFirmaWWW
        '
        Me.lblFirmaWWW.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaWWW.LocationFloat = New DevExpress.Utils.PointFloat(571.146!, 30.29165!)
        Me.lblFirmaWWW.Name = "lblFirmaWWW"
        Me.lblFirmaWWW.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaWWW.SizeF = New System.Drawing.SizeF(215.4372!, 16.75!)
        Me.lblFirmaWWW.StylePriority.UseFont = False
        Me.lblFirmaWWW.StylePriority.UseTextAlignment = False
        Me.lblFirmaWWW.Text = "lblFirmaWWW"
        Me.lblFirmaWWW.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.lblFirmaEMail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.lblFirmaNaziv.SizeF = New System.Drawing.SizeF(787.0!, 30.29167!)
        Me.lblFirmaNaziv.StylePriority.UseFont = False
        Me.lblFirmaNaziv.StylePriority.UseTextAlignment = False
        Me.lblFirmaNaziv.Text = "lblFirmaNaziv"
        Me.lblFirmaNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GFNaslovi
        '
        Me.GFNaslovi.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel24, Me.sumIZNOSBEZStavke, Me.sumZaokruzenje, Me.lbsZaokruzenje, Me.sumMasaBruto, Me.sumPrelevman, Me.sumTrosarina, Me.sumMasa, Me.sumZapremina, Me.lblPrelevman, Me.lblTrosarina, Me.lblZapremina, Me.lblMasa, Me.lbsZaPlatiti, Me.sumZaPlatiti, Me.lbsUplata, Me.sumUplata, Me.lbsPopust, Me.sumPOPUST, Me.fldNapomena, Me.lblOsnovica, Me.lblPNB, Me.fldOsnovica, Me.fldPNB, Me.lbsIZNOSSA, Me.lbsPOREZ, Me.lbsIZNOSBEZ, Me.sumIZNOSSA, Me.sumPDV, Me.sumIZNOSBEZ})
        Me.GFNaslovi.HeightF = 106.3751!
        Me.GFNaslovi.Level = 1
        Me.GFNaslovi.Name = "GFNaslovi"
        '
        'XrLabel24
        '
        Me.XrLabel24.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(787.0!, 6.0!)
        Me.XrLabel24.StylePriority.UseBorders = False
        '
        'sumIZNOSBEZStavke
        '
        Me.sumIZNOSBEZStavke.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.IZNOSBEZ")})
        Me.sumIZNOSBEZStavke.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumIZNOSBEZStavke.LocationFloat = New DevExpress.Utils.PointFloat(422.877!, 40.66674!)
        Me.sumIZNOSBEZStavke.Name = "sumIZNOSBEZStavke"
        Me.sumIZNOSBEZStavke.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumIZNOSBEZStavke.SizeF = New System.Drawing.SizeF(110.8783!, 9.999999!)
        Me.sumIZNOSBEZStavke.StylePriority.UseFont = False
        Me.sumIZNOSBEZStavke.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumIZNOSBEZStavke.Summary = XrSummary2
        Me.sumIZNOSBEZStavke.Text = "fldIZNOSBEZ"
        Me.sumIZNOSBEZStavke.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.sumIZNOSBEZStavke.Visible = False
        '
        'sumZaokruzenje
        '
        Me.sumZaokruzenje.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumZaokruzenje.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.sumZaokruzenje.LocationFloat = New DevExpress.Utils.PointFloat(448.2974!, 63.12516!)
        Me.sumZaokruzenje.Name = "sumZaokruzenje"
        Me.sumZaokruzenje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumZaokruzenje.SizeF = New System.Drawing.SizeF(85.45807!, 12.0!)
        Me.sumZaokruzenje.StylePriority.UseBorders = False
        Me.sumZaokruzenje.StylePriority.UseFont = False
        Me.sumZaokruzenje.StylePriority.UseTextAlignment = False
        Me.sumZaokruzenje.Text = "sumZaokruzenje"
        Me.sumZaokruzenje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.sumZaokruzenje.Visible = False
        '
        'lbsZaokruzenje
        '
        Me.lbsZaokruzenje.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lbsZaokruzenje.LocationFloat = New DevExpress.Utils.PointFloat(404.9014!, 50.66675!)
        Me.lbsZaokruzenje.Name = "lbsZaokruzenje"
        Me.lbsZaokruzenje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbsZaokruzenje.SizeF = New System.Drawing.SizeF(128.854!, 12.0!)
        Me.lbsZaokruzenje.StylePriority.UseFont = False
        Me.lbsZaokruzenje.StylePriority.UseTextAlignment = False
        Me.lbsZaokruzenje.Text = "lbsZaokruzenje"
        Me.lbsZaokruzenje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lbsZaokruzenje.Visible = False
        '
        'sumMasaBruto
        '
        Me.sumMasaBruto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.MASABRUTO")})
        Me.sumMasaBruto.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.sumMasaBruto.LocationFloat = New DevExpress.Utils.PointFloat(198.6799!, 53.5417!)
        Me.sumMasaBruto.Name = "sumMasaBruto"
        Me.sumMasaBruto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumMasaBruto.SizeF = New System.Drawing.SizeF(81.90347!, 12.45835!)
        Me.sumMasaBruto.StylePriority.UseFont = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumMasaBruto.Summary = XrSummary3
        Me.sumMasaBruto.Text = "sumMasaBruto"
        '
        'sumPrelevman
        '
        Me.sumPrelevman.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.PRELEVMAN", "{0:n2}")})
        Me.sumPrelevman.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumPrelevman.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 78.00014!)
        Me.sumPrelevman.Name = "sumPrelevman"
        Me.sumPrelevman.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumPrelevman.SizeF = New System.Drawing.SizeF(96.59657!, 12.00002!)
        Me.sumPrelevman.StylePriority.UseFont = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumPrelevman.Summary = XrSummary4
        Me.sumPrelevman.Text = "sumPrelevman"
        '
        'sumTrosarina
        '
        Me.sumTrosarina.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.TROSARINA", "{0:n2}")})
        Me.sumTrosarina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumTrosarina.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 66.00012!)
        Me.sumTrosarina.Name = "sumTrosarina"
        Me.sumTrosarina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumTrosarina.SizeF = New System.Drawing.SizeF(96.59657!, 12.00002!)
        Me.sumTrosarina.StylePriority.UseFont = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumTrosarina.Summary = XrSummary5
        Me.sumTrosarina.Text = "sumTrosarina"
        '
        'sumMasa
        '
        Me.sumMasa.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.MASA", "{0:n2}")})
        Me.sumMasa.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumMasa.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 53.54176!)
        Me.sumMasa.Name = "sumMasa"
        Me.sumMasa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumMasa.SizeF = New System.Drawing.SizeF(96.59657!, 12.45832!)
        Me.sumMasa.StylePriority.UseFont = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumMasa.Summary = XrSummary6
        Me.sumMasa.Text = "sumMasa"
        '
        'sumZapremina
        '
        Me.sumZapremina.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.ZAPREMINA", "{0:n2}")})
        Me.sumZapremina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumZapremina.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 42.00008!)
        Me.sumZapremina.Name = "sumZapremina"
        Me.sumZapremina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumZapremina.SizeF = New System.Drawing.SizeF(96.59657!, 11.54166!)
        Me.sumZapremina.StylePriority.UseFont = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumZapremina.Summary = XrSummary7
        Me.sumZapremina.Text = "sumZapremina"
        '
        'lblPrelevman
        '
        Me.lblPrelevman.CanGrow = False
        Me.lblPrelevman.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblPrelevman.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 78.00014!)
        Me.lblPrelevman.Name = "lblPrelevman"
        Me.lblPrelevman.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrelevman.SizeF = New System.Drawing.SizeF(102.0834!, 12.00002!)
        Me.lblPrelevman.StylePriority.UseFont = False
        Me.lblPrelevman.StylePriority.UseTextAlignment = False
        Me.lblPrelevman.Text = "lblPrelevman"
        Me.lblPrelevman.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTrosarina
        '
        Me.lblTrosarina.CanGrow = False
        Me.lblTrosarina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblTrosarina.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 66.00012!)
        Me.lblTrosarina.Name = "lblTrosarina"
        Me.lblTrosarina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTrosarina.SizeF = New System.Drawing.SizeF(102.0833!, 12.00002!)
        Me.lblTrosarina.StylePriority.UseFont = False
        Me.lblTrosarina.StylePriority.UseTextAlignment = False
        Me.lblTrosarina.Text = "lblTrosarina"
        Me.lblTrosarina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblZapremina
        '
        Me.lblZapremina.CanGrow = False
        Me.lblZapremina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblZapremina.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 42.00008!)
        Me.lblZapremina.Name = "lblZapremina"
        Me.lblZapremina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZapremina.SizeF = New System.Drawing.SizeF(102.0834!, 12.00001!)
        Me.lblZapremina.StylePriority.UseFont = False
        Me.lblZapremina.StylePriority.UseTextAlignment = False
        Me.lblZapremina.Text = "lblZapremina"
        Me.lblZapremina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblMasa
        '
        Me.lblMasa.CanGrow = False
        Me.lblMasa.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblMasa.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 54.0001!)
        Me.lblMasa.Name = "lblMasa"
        Me.lblMasa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMasa.SizeF = New System.Drawing.SizeF(102.0833!, 12.0!)
        Me.lblMasa.StylePriority.UseFont = False
        Me.lblMasa.StylePriority.UseTextAlignment = False
        Me.lblMasa.Text = "lblMasa"
        Me.lblMasa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lbsZaPlatiti
        '
        Me.lbsZaPlatiti.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lbsZaPlatiti.LocationFloat = New DevExpress.Utils.PointFloat(572.1455!, 54.00006!)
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
        Me.sumZaPlatiti.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumZaPlatiti.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.sumZaPlatiti.LocationFloat = New DevExpress.Utils.PointFloat(701.5409!, 54.00002!)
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
        Me.lbsUplata.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lbsUplata.LocationFloat = New DevExpress.Utils.PointFloat(572.1455!, 42.00004!)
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
        Me.sumUplata.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumUplata.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.UPLATA", "{0:n2}")})
        Me.sumUplata.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.sumUplata.LocationFloat = New DevExpress.Utils.PointFloat(701.5413!, 42.00004!)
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
        Me.lbsPopust.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lbsPopust.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.00006!)
        Me.lbsPopust.Name = "lbsPopust"
        Me.lbsPopust.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbsPopust.SizeF = New System.Drawing.SizeF(102.0833!, 12.0!)
        Me.lbsPopust.StylePriority.UseFont = False
        Me.lbsPopust.StylePriority.UseTextAlignment = False
        Me.lbsPopust.Text = "lbsPopust"
        Me.lbsPopust.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'sumPOPUST
        '
        Me.sumPOPUST.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.POPUST_IZNOS")})
        Me.sumPOPUST.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.sumPOPUST.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 30.00006!)
        Me.sumPOPUST.Name = "sumPOPUST"
        Me.sumPOPUST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumPOPUST.SizeF = New System.Drawing.SizeF(96.59652!, 12.0!)
        Me.sumPOPUST.StylePriority.UseFont = False
        Me.sumPOPUST.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumPOPUST.Summary = XrSummary8
        Me.sumPOPUST.Text = "sumPOPUST"
        Me.sumPOPUST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldNapomena
        '
        Me.fldNapomena.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.NAPOMENA")})
        Me.fldNapomena.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNapomena.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 90.00015!)
        Me.fldNapomena.Multiline = True
        Me.fldNapomena.Name = "fldNapomena"
        Me.fldNapomena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNapomena.SizeF = New System.Drawing.SizeF(561.8335!, 16.37496!)
        Me.fldNapomena.StylePriority.UseFont = False
        Me.fldNapomena.Text = "fldNapomena"
        '
        'lblOsnovica
        '
        Me.lblOsnovica.CanGrow = False
        Me.lblOsnovica.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblOsnovica.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.00004!)
        Me.lblOsnovica.Name = "lblOsnovica"
        Me.lblOsnovica.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOsnovica.SizeF = New System.Drawing.SizeF(102.0834!, 12.0!)
        Me.lblOsnovica.StylePriority.UseFont = False
        Me.lblOsnovica.StylePriority.UseTextAlignment = False
        Me.lblOsnovica.Text = "lblOsnovica"
        Me.lblOsnovica.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.lblPNB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldOsnovica
        '
        Me.fldOsnovica.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.OSNOVICA", "{0:n2}")})
        Me.fldOsnovica.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldOsnovica.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 18.00004!)
        Me.fldOsnovica.Name = "fldOsnovica"
        Me.fldOsnovica.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldOsnovica.SizeF = New System.Drawing.SizeF(96.5967!, 12.0!)
        Me.fldOsnovica.StylePriority.UseFont = False
        XrSummary9.FormatString = "{0:n2}"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldOsnovica.Summary = XrSummary9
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
        Me.lbsIZNOSSA.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lbsIZNOSSA.LocationFloat = New DevExpress.Utils.PointFloat(572.1457!, 30.00002!)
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
        Me.lbsPOREZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lbsPOREZ.LocationFloat = New DevExpress.Utils.PointFloat(572.1457!, 18.0!)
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
        Me.lbsIZNOSBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lbsIZNOSBEZ.LocationFloat = New DevExpress.Utils.PointFloat(572.1458!, 5.999994!)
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
        Me.sumIZNOSSA.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumIZNOSSA.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.IZNOSSA")})
        Me.sumIZNOSSA.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.sumIZNOSSA.LocationFloat = New DevExpress.Utils.PointFloat(701.5417!, 30.00007!)
        Me.sumIZNOSSA.Name = "sumIZNOSSA"
        Me.sumIZNOSSA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumIZNOSSA.SizeF = New System.Drawing.SizeF(85.45819!, 12.0!)
        Me.sumIZNOSSA.StylePriority.UseBorders = False
        Me.sumIZNOSSA.StylePriority.UseFont = False
        Me.sumIZNOSSA.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:n2}"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumIZNOSSA.Summary = XrSummary10
        Me.sumIZNOSSA.Text = "fldIZNOSSA"
        Me.sumIZNOSSA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'sumPDV
        '
        Me.sumPDV.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumPDV.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.POREZ_PRECIZNI")})
        Me.sumPDV.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.sumPDV.LocationFloat = New DevExpress.Utils.PointFloat(701.5416!, 18.00002!)
        Me.sumPDV.Name = "sumPDV"
        Me.sumPDV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumPDV.SizeF = New System.Drawing.SizeF(85.45837!, 11.99998!)
        Me.sumPDV.StylePriority.UseBorders = False
        Me.sumPDV.StylePriority.UseFont = False
        Me.sumPDV.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:n2}"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumPDV.Summary = XrSummary11
        Me.sumPDV.Text = "sumPDV"
        Me.sumPDV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'sumIZNOSBEZ
        '
        Me.sumIZNOSBEZ.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumIZNOSBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.sumIZNOSBEZ.LocationFloat = New DevExpress.Utils.PointFloat(701.5413!, 6.000014!)
        Me.sumIZNOSBEZ.Name = "sumIZNOSBEZ"
        Me.sumIZNOSBEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumIZNOSBEZ.SizeF = New System.Drawing.SizeF(85.45837!, 12.0!)
        Me.sumIZNOSBEZ.StylePriority.UseBorders = False
        Me.sumIZNOSBEZ.StylePriority.UseFont = False
        Me.sumIZNOSBEZ.StylePriority.UseTextAlignment = False
        XrSummary12.FormatString = "{0:n2}"
        Me.sumIZNOSBEZ.Summary = XrSummary12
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
        Me.PBTop.SizeF = New System.Drawing.SizeF(783.9167!, 110.0!)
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
        Me.fldGrupa.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.fldGrupa.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.ARTIKAL_GRUPA")})
        Me.fldGrupa.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldGrupa.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 0.0!)
        Me.fldGrupa.Name = "fldGrupa"
        Me.fldGrupa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldGrupa.SizeF = New System.Drawing.SizeF(786.9999!, 21.99999!)
        Me.fldGrupa.StylePriority.UseBorders = False
        Me.fldGrupa.StylePriority.UseFont = False
        Me.fldGrupa.StylePriority.UseTextAlignment = False
        Me.fldGrupa.Text = "fldGrupa"
        Me.fldGrupa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GHRTF
        '
        Me.GHRTF.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FAZID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHRTF.HeightF = 109.0!
        Me.GHRTF.Level = 5
        Me.GHRTF.Name = "GHRTF"
        '
        'GFGrupa
        '
        Me.GFGrupa.HeightF = 0.0!
        Me.GFGrupa.Name = "GFGrupa"
        '
        'GFFaktura
        '
        Me.GFFaktura.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblKorisnik, Me.XrLabel18, Me.XrPageInfo1})
        Me.GFFaktura.HeightF = 15.0!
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
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel27, Me.XrLabel26, Me.XrLabel23, Me.XrLabel22, Me.XrLabel15})
        Me.Detail1.HeightF = 11.0!
        Me.Detail1.Name = "Detail1"
        '
        'XrLabel27
        '
        Me.XrLabel27.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrLabel27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel27.CanGrow = False
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 0.0!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(18.31246!, 11.0!)
        Me.XrLabel27.StylePriority.UseBorderDashStyle = False
        Me.XrLabel27.StylePriority.UseBorders = False
        '
        'XrLabel26
        '
        Me.XrLabel26.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrLabel26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel26.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel26.CanGrow = False
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(20.31246!, 0.0!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(81.77092!, 11.0!)
        Me.XrLabel26.StylePriority.UseBorderDashStyle = False
        Me.XrLabel26.StylePriority.UseBorders = False
        '
        'XrLabel23
        '
        Me.XrLabel23.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel23.CanGrow = False
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(784.9996!, 0.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(2.0!, 11.0!)
        Me.XrLabel23.StylePriority.UseBorders = False
        '
        'XrLabel22
        '
        Me.XrLabel22.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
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
        Me.XrLabel15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Faktura.DODATNIOPIS")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 0.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(682.9162!, 11.0!)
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
        Me.GFLogo.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        Me.GFLogo.PrintAtBottom = True
        Me.GFLogo.Visible = False
        '
        'PBBottom
        '
        Me.PBBottom.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PBBottom.BorderWidth = 0.0!
        Me.PBBottom.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.PBBottom.Name = "PBBottom"
        Me.PBBottom.SizeF = New System.Drawing.SizeF(783.9167!, 110.0!)
        Me.PBBottom.StylePriority.UseBorders = False
        Me.PBBottom.StylePriority.UseBorderWidth = False
        '
        'RMNarudzbe
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GHFaktura, Me.GHNaslovi, Me.GHPredefinisano, Me.GFNaslovi, Me.GHLogo, Me.GHGrupa, Me.GHRTF, Me.GFGrupa, Me.GFFaktura, Me.DetailReport, Me.GFLogo})
        Me.DataMember = "Faktura"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "15.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
