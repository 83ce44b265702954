Partial Class RMFakturaUCD
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Microsoft Visual Basic Designer
    'It can be modified using the Microsoft Visual Basic Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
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
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldRBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldCIJENASA = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPOREZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldCIJENABEZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKOL = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNAZIV = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSIFRA = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldIZNOSBEZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.lblSIFRA = New DevExpress.XtraReports.UI.XRLabel()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.lblNAZIV = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHFaktura = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblValuta = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOznaka = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.lblFiskalni = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKorisnik = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHNaslovi = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.pnlZag = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblRBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKOL = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPOREZ = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblARTIKAL = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCijenaSa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCijenaBez = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.lblVrUslKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIznosUslugeKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPaketa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPaketa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVrFakture = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUkupnoFaktura = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVrUgUsl = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednostMaterijala = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednostUsluge = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVrUgMat = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.fldSumIznosGrupa = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumCijenaGrupa = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumKolGrupa = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldGrupa = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHRTF = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblFakturirao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOvlastena = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPreuzeo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFakturirao2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOvlastena2 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.NoviStil = New DevExpress.XtraReports.UI.XRControlStyle()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldRBr, Me.fldCIJENASA, Me.fldPOREZ, Me.fldCIJENABEZ, Me.fldKOL, Me.fldJM, Me.fldNAZIV, Me.fldSIFRA, Me.fldIZNOSBEZ, Me.XrLabel20})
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
        Me.fldRBr.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumRecordNumber([RBR])")})
        Me.fldRBr.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldRBr.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 0.0!)
        Me.fldRBr.Name = "fldRBr"
        Me.fldRBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldRBr.SizeF = New System.Drawing.SizeF(20.3124!, 9.999998!)
        Me.fldRBr.StylePriority.UseBorders = False
        Me.fldRBr.StylePriority.UseFont = False
        Me.fldRBr.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldRBr.Summary = XrSummary1
        Me.fldRBr.Text = "fldRBr"
        Me.fldRBr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'fldCIJENASA
        '
        Me.fldCIJENASA.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldCIJENASA.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldCIJENASA.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldCIJENASA.CanGrow = False
        Me.fldCIJENASA.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CIJENASA]")})
        Me.fldCIJENASA.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldCIJENASA.LocationFloat = New DevExpress.Utils.PointFloat(440.7284!, 0.0!)
        Me.fldCIJENASA.Name = "fldCIJENASA"
        Me.fldCIJENASA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldCIJENASA.SizeF = New System.Drawing.SizeF(88.12695!, 10.0!)
        Me.fldCIJENASA.StylePriority.UseBorderDashStyle = False
        Me.fldCIJENASA.StylePriority.UseBorders = False
        Me.fldCIJENASA.StylePriority.UseFont = False
        Me.fldCIJENASA.StylePriority.UseTextAlignment = False
        Me.fldCIJENASA.Text = "fldCIJENASA"
        Me.fldCIJENASA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.fldCIJENASA.TextFormatString = "{0:n2}"
        '
        'fldPOREZ
        '
        Me.fldPOREZ.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldPOREZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPOREZ.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldPOREZ.CanGrow = False
        Me.fldPOREZ.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[POREZ]")})
        Me.fldPOREZ.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPOREZ.LocationFloat = New DevExpress.Utils.PointFloat(615.2563!, 0.0!)
        Me.fldPOREZ.Name = "fldPOREZ"
        Me.fldPOREZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPOREZ.SizeF = New System.Drawing.SizeF(51.84128!, 9.999999!)
        Me.fldPOREZ.StylePriority.UseBorderDashStyle = False
        Me.fldPOREZ.StylePriority.UseBorders = False
        Me.fldPOREZ.StylePriority.UseFont = False
        Me.fldPOREZ.StylePriority.UseTextAlignment = False
        Me.fldPOREZ.Text = "fldPOREZ"
        Me.fldPOREZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.fldPOREZ.TextFormatString = "{0:n2}"
        '
        'fldCIJENABEZ
        '
        Me.fldCIJENABEZ.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldCIJENABEZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldCIJENABEZ.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldCIJENABEZ.CanGrow = False
        Me.fldCIJENABEZ.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CIJENABEZ]")})
        Me.fldCIJENABEZ.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldCIJENABEZ.LocationFloat = New DevExpress.Utils.PointFloat(528.8554!, 0.0!)
        Me.fldCIJENABEZ.Name = "fldCIJENABEZ"
        Me.fldCIJENABEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldCIJENABEZ.SizeF = New System.Drawing.SizeF(65.93561!, 10.0!)
        Me.fldCIJENABEZ.StylePriority.UseBorderDashStyle = False
        Me.fldCIJENABEZ.StylePriority.UseBorders = False
        Me.fldCIJENABEZ.StylePriority.UseFont = False
        Me.fldCIJENABEZ.StylePriority.UseTextAlignment = False
        Me.fldCIJENABEZ.Text = "fldCIJENABEZ"
        Me.fldCIJENABEZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.fldCIJENABEZ.TextFormatString = "{0:n2}"
        '
        'fldKOL
        '
        Me.fldKOL.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldKOL.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldKOL.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldKOL.CanGrow = False
        Me.fldKOL.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[KOL]")})
        Me.fldKOL.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldKOL.LocationFloat = New DevExpress.Utils.PointFloat(375.1035!, 0.0!)
        Me.fldKOL.Name = "fldKOL"
        Me.fldKOL.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKOL.SizeF = New System.Drawing.SizeF(65.62491!, 10.0!)
        Me.fldKOL.StylePriority.UseBorderDashStyle = False
        Me.fldKOL.StylePriority.UseBorders = False
        Me.fldKOL.StylePriority.UseFont = False
        Me.fldKOL.StylePriority.UseTextAlignment = False
        Me.fldKOL.Text = "fldKOL"
        Me.fldKOL.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.fldKOL.TextFormatString = "{0:n3}"
        '
        'fldJM
        '
        Me.fldJM.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldJM.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldJM.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldJM.CanGrow = False
        Me.fldJM.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ARTIKAL_JM]")})
        Me.fldJM.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldJM.LocationFloat = New DevExpress.Utils.PointFloat(334.7501!, 0.0!)
        Me.fldJM.Name = "fldJM"
        Me.fldJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldJM.SizeF = New System.Drawing.SizeF(39.99997!, 10.0!)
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
        Me.fldNAZIV.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ARTIKAL_NAZIV]")})
        Me.fldNAZIV.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNAZIV.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 0.0!)
        Me.fldNAZIV.Multiline = True
        Me.fldNAZIV.Name = "fldNAZIV"
        Me.fldNAZIV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNAZIV.SizeF = New System.Drawing.SizeF(232.6666!, 10.0!)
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
        Me.fldSIFRA.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ARTIKAL_SIFRA]")})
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
        'fldIZNOSBEZ
        '
        Me.fldIZNOSBEZ.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldIZNOSBEZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.fldIZNOSBEZ.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.fldIZNOSBEZ.CanGrow = False
        Me.fldIZNOSBEZ.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[IZNOSBEZ]")})
        Me.fldIZNOSBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldIZNOSBEZ.LocationFloat = New DevExpress.Utils.PointFloat(669.0984!, 0.0!)
        Me.fldIZNOSBEZ.Name = "fldIZNOSBEZ"
        Me.fldIZNOSBEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldIZNOSBEZ.SizeF = New System.Drawing.SizeF(117.9016!, 10.0!)
        Me.fldIZNOSBEZ.StylePriority.UseBorderDashStyle = False
        Me.fldIZNOSBEZ.StylePriority.UseBorders = False
        Me.fldIZNOSBEZ.StylePriority.UseFont = False
        Me.fldIZNOSBEZ.StylePriority.UseTextAlignment = False
        Me.fldIZNOSBEZ.Text = "fldIZNOSBEZ"
        Me.fldIZNOSBEZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.fldIZNOSBEZ.TextFormatString = "{0:n2}"
        '
        'XrLabel20
        '
        Me.XrLabel20.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrLabel20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[POREZPOS]")})
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(595.1036!, 0.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(20.1528!, 9.999997!)
        Me.XrLabel20.StylePriority.UseBorderDashStyle = False
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "XrLabel20"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel20.TextFormatString = "{0:n0}"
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
        Me.lblSIFRA.Borders = DevExpress.XtraPrinting.BorderSide.Left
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
        Me.lblNAZIV.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblNAZIV.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblNAZIV.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 20.27594!)
        Me.lblNAZIV.Name = "lblNAZIV"
        Me.lblNAZIV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNAZIV.SizeF = New System.Drawing.SizeF(232.6666!, 28.60413!)
        Me.lblNAZIV.StylePriority.UseBorderDashStyle = False
        Me.lblNAZIV.StylePriority.UseBorders = False
        Me.lblNAZIV.StylePriority.UseFont = False
        Me.lblNAZIV.StylePriority.UseTextAlignment = False
        Me.lblNAZIV.Text = "lblNAZIV"
        Me.lblNAZIV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GHFaktura
        '
        Me.GHFaktura.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblValuta, Me.lblOznaka, Me.XrLabel19, Me.XrLabel17, Me.XrLabel4, Me.XrLabel14, Me.XrLabel16, Me.fldValuta, Me.lblDatumOtpremnice, Me.lblOtpremnica, Me.XrLabel11, Me.XrLabel10, Me.lblKomercijalist, Me.lblMjestoIzdavanja, Me.lblNacinPlacanja, Me.lblDPO, Me.lblDatum, Me.lblPrimalac, Me.pnlPrimalac, Me.XrPanel1, Me.lblKupac, Me.lblFaktura, Me.XrLabel1, Me.lblFiskalni})
        Me.GHFaktura.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FAZID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHFaktura.HeightF = 241.0001!
        Me.GHFaktura.Level = 2
        Me.GHFaktura.Name = "GHFaktura"
        '
        'lblValuta
        '
        Me.lblValuta.CanGrow = False
        Me.lblValuta.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblValuta.LocationFloat = New DevExpress.Utils.PointFloat(555.1193!, 226.875!)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblValuta.SizeF = New System.Drawing.SizeF(130.2765!, 14.12506!)
        Me.lblValuta.StylePriority.UseFont = False
        Me.lblValuta.StylePriority.UseTextAlignment = False
        Me.lblValuta.Text = "Valuta"
        Me.lblValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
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
        Me.XrLabel19.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[MJESTOIZDAVANJA]")})
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 194.875!)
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
        Me.XrLabel17.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[NACINPLACANJA]")})
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 178.875!)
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
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OTPREMNICE]")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(672.7709!, 146.875!)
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
        Me.XrLabel14.CanGrow = False
        Me.XrLabel14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DATUM_OTPREME]")})
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(672.7709!, 162.875!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(112.6249!, 15.99998!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "XrLabel14"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel14.TextFormatString = "{0:dd.MM.yyyy.}"
        '
        'XrLabel16
        '
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[KOMERCIJALIST_NAZIV]")})
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 210.875!)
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
        Me.fldValuta.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[VALUTA]")})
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
        'lblDatumOtpremnice
        '
        Me.lblDatumOtpremnice.CanGrow = False
        Me.lblDatumOtpremnice.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblDatumOtpremnice.LocationFloat = New DevExpress.Utils.PointFloat(554.8693!, 162.875!)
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
        Me.lblOtpremnica.LocationFloat = New DevExpress.Utils.PointFloat(554.8692!, 146.875!)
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
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DPO]")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 162.875!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel11.TextFormatString = "{0:dd.MM.yyyy.}"
        '
        'XrLabel10
        '
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DATDOK]")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 146.875!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel10.TextFormatString = "{0:dd.MM.yyyy.}"
        '
        'lblKomercijalist
        '
        Me.lblKomercijalist.CanGrow = False
        Me.lblKomercijalist.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblKomercijalist.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 210.875!)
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
        Me.lblMjestoIzdavanja.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 194.875!)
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
        Me.lblNacinPlacanja.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 178.875!)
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
        Me.lblDPO.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 162.875!)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDPO.SizeF = New System.Drawing.SizeF(102.0833!, 16.0!)
        Me.lblDPO.StylePriority.UseFont = False
        Me.lblDPO.StylePriority.UseTextAlignment = False
        Me.lblDPO.Text = "lblDPO"
        Me.lblDPO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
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
        Me.pnlPrimalac.Borders = DevExpress.XtraPrinting.BorderSide.All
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
        Me.XrLabel8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PRIMALAC_OPIS]")})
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
        Me.XrPanel1.Borders = DevExpress.XtraPrinting.BorderSide.All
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
        Me.XrLabel25.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PARTNER_ULICA]")})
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
        Me.XrLabel9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PARTNER_SIFRA]")})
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
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PARTNER_NAZIV]")})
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
        Me.XrLabel3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PARTNER_ZIP]")})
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
        Me.XrLabel6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PARTNER_TEL]")})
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
        Me.XrLabel5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PARTNER_JMB]")})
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
        Me.XrLabel7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PARTNER_DRZAVA]")})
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
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DOK]")})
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
        'lblFiskalni
        '
        Me.lblFiskalni.CanGrow = False
        Me.lblFiskalni.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblFiskalni.LocationFloat = New DevExpress.Utils.PointFloat(554.8692!, 210.875!)
        Me.lblFiskalni.Name = "lblFiskalni"
        Me.lblFiskalni.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFiskalni.SizeF = New System.Drawing.SizeF(230.5266!, 16.0!)
        Me.lblFiskalni.StylePriority.UseFont = False
        Me.lblFiskalni.StylePriority.UseTextAlignment = False
        Me.lblFiskalni.Text = "lblFiskalni"
        Me.lblFiskalni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel18
        '
        Me.XrLabel18.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DOK]")})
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
        'lblKorisnik
        '
        Me.lblKorisnik.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblKorisnik.CanGrow = False
        Me.lblKorisnik.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Italic)
        Me.lblKorisnik.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 0.0!)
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
        Me.pnlZag.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.pnlZag.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRBr, Me.lblSIFRA, Me.lblNAZIV, Me.lblJM, Me.lblKOL, Me.lblPOREZ, Me.lblARTIKAL, Me.lblCijenaSa, Me.lblCijenaBez, Me.lblIZNOSBEZ, Me.XrLabel21, Me.lblPorezIznos})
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
        Me.lblJM.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblJM.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblJM.LocationFloat = New DevExpress.Utils.PointFloat(334.7501!, 20.27594!)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJM.SizeF = New System.Drawing.SizeF(40.0!, 27.80622!)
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
        Me.lblKOL.LocationFloat = New DevExpress.Utils.PointFloat(375.1035!, 1.603063!)
        Me.lblKOL.Name = "lblKOL"
        Me.lblKOL.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKOL.SizeF = New System.Drawing.SizeF(65.0!, 46.4791!)
        Me.lblKOL.StylePriority.UseBorderDashStyle = False
        Me.lblKOL.StylePriority.UseBorders = False
        Me.lblKOL.StylePriority.UseFont = False
        Me.lblKOL.StylePriority.UseTextAlignment = False
        Me.lblKOL.Text = "lblKOL"
        Me.lblKOL.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPOREZ
        '
        Me.lblPOREZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPOREZ.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPOREZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblPOREZ.LocationFloat = New DevExpress.Utils.PointFloat(594.791!, 1.603031!)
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
        'lblARTIKAL
        '
        Me.lblARTIKAL.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblARTIKAL.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblARTIKAL.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblARTIKAL.LocationFloat = New DevExpress.Utils.PointFloat(20.31242!, 2.400907!)
        Me.lblARTIKAL.Name = "lblARTIKAL"
        Me.lblARTIKAL.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblARTIKAL.SizeF = New System.Drawing.SizeF(354.791!, 17.07711!)
        Me.lblARTIKAL.StylePriority.UseBorderDashStyle = False
        Me.lblARTIKAL.StylePriority.UseBorders = False
        Me.lblARTIKAL.StylePriority.UseFont = False
        Me.lblARTIKAL.StylePriority.UseTextAlignment = False
        Me.lblARTIKAL.Text = "lblARTIKAL"
        Me.lblARTIKAL.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCijenaSa
        '
        Me.lblCijenaSa.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblCijenaSa.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblCijenaSa.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCijenaSa.LocationFloat = New DevExpress.Utils.PointFloat(440.7285!, 1.602173!)
        Me.lblCijenaSa.Name = "lblCijenaSa"
        Me.lblCijenaSa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCijenaSa.SizeF = New System.Drawing.SizeF(88.12686!, 46.48!)
        Me.lblCijenaSa.StylePriority.UseBorderDashStyle = False
        Me.lblCijenaSa.StylePriority.UseBorders = False
        Me.lblCijenaSa.StylePriority.UseFont = False
        Me.lblCijenaSa.StylePriority.UseTextAlignment = False
        Me.lblCijenaSa.Text = "lblCijenaSa"
        Me.lblCijenaSa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblCijenaBez
        '
        Me.lblCijenaBez.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblCijenaBez.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblCijenaBez.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblCijenaBez.LocationFloat = New DevExpress.Utils.PointFloat(528.8554!, 1.603063!)
        Me.lblCijenaBez.Name = "lblCijenaBez"
        Me.lblCijenaBez.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCijenaBez.SizeF = New System.Drawing.SizeF(65.93561!, 46.4791!)
        Me.lblCijenaBez.StylePriority.UseBorderDashStyle = False
        Me.lblCijenaBez.StylePriority.UseBorders = False
        Me.lblCijenaBez.StylePriority.UseFont = False
        Me.lblCijenaBez.StylePriority.UseTextAlignment = False
        Me.lblCijenaBez.Text = "lblCijenaBez"
        Me.lblCijenaBez.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblIZNOSBEZ
        '
        Me.lblIZNOSBEZ.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblIZNOSBEZ.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblIZNOSBEZ.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblIZNOSBEZ.LocationFloat = New DevExpress.Utils.PointFloat(667.0975!, 1.999982!)
        Me.lblIZNOSBEZ.Name = "lblIZNOSBEZ"
        Me.lblIZNOSBEZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIZNOSBEZ.SizeF = New System.Drawing.SizeF(117.9019!, 46.4791!)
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
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(594.791!, 19.87906!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(20.46533!, 28.59997!)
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
        Me.lblPorezIznos.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblPorezIznos.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblPorezIznos.LocationFloat = New DevExpress.Utils.PointFloat(615.2563!, 19.87906!)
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
        Me.GHPredefinisano.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFirmaPIB, Me.lblRacun1, Me.lblFirmaSud, Me.lblFirmaJIB, Me.lblFirmaWWW, Me.lblFirmaEMail, Me.lblFirmaTel, Me.lblFirmaZipGrad, Me.lblFirmaAdresa, Me.lblFirmaNaziv})
        Me.GHPredefinisano.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FAZID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHPredefinisano.HeightF = 109.0!
        Me.GHPredefinisano.Level = 3
        Me.GHPredefinisano.Name = "GHPredefinisano"
        '
        'lblFirmaPIB
        '
        Me.lblFirmaPIB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaPIB.LocationFloat = New DevExpress.Utils.PointFloat(571.5621!, 63.79166!)
        Me.lblFirmaPIB.Name = "lblFirmaPIB"
        Me.lblFirmaPIB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaPIB.SizeF = New System.Drawing.SizeF(215.4372!, 16.75!)
        Me.lblFirmaPIB.StylePriority.UseFont = False
        Me.lblFirmaPIB.StylePriority.UseTextAlignment = False
        Me.lblFirmaPIB.Text = "lblFirmaPIB"
        Me.lblFirmaPIB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.lblFirmaSud.LocationFloat = New DevExpress.Utils.PointFloat(571.146!, 80.54167!)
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
        Me.GFNaslovi.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblVrUslKM, Me.lblIznosUslugeKM, Me.XrLabel32, Me.XrLabel31, Me.fldPaketa, Me.lblPaketa, Me.lblVrFakture, Me.fldUkupnoFaktura, Me.lblVrUgUsl, Me.fldVrijednostMaterijala, Me.fldVrijednostUsluge, Me.lblVrUgMat, Me.XrLabel24, Me.sumIZNOSBEZStavke, Me.sumZaokruzenje, Me.lbsZaokruzenje, Me.sumMasaBruto, Me.sumPrelevman, Me.sumTrosarina, Me.sumMasa, Me.sumZapremina, Me.lblPrelevman, Me.lblTrosarina, Me.lblZapremina, Me.lblMasa, Me.lbsZaPlatiti, Me.sumZaPlatiti, Me.lbsUplata, Me.sumUplata, Me.fldNapomena, Me.lblOsnovica, Me.lblPNB, Me.fldOsnovica, Me.fldPNB, Me.lbsIZNOSSA, Me.lbsPOREZ, Me.lbsIZNOSBEZ, Me.sumIZNOSSA, Me.sumPDV, Me.sumIZNOSBEZ})
        Me.GFNaslovi.HeightF = 114.0001!
        Me.GFNaslovi.Level = 1
        Me.GFNaslovi.Name = "GFNaslovi"
        '
        'lblVrUslKM
        '
        Me.lblVrUslKM.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.lblVrUslKM.CanGrow = False
        Me.lblVrUslKM.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblVrUslKM.LocationFloat = New DevExpress.Utils.PointFloat(572.1459!, 68.00003!)
        Me.lblVrUslKM.Name = "lblVrUslKM"
        Me.lblVrUslKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVrUslKM.SizeF = New System.Drawing.SizeF(128.5687!, 12.00007!)
        Me.lblVrUslKM.StylePriority.UseFont = False
        Me.lblVrUslKM.StylePriority.UseTextAlignment = False
        Me.lblVrUslKM.Text = "Iznos usluge u KM"
        Me.lblVrUslKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblIznosUslugeKM
        '
        Me.lblIznosUslugeKM.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.lblIznosUslugeKM.CanGrow = False
        Me.lblIznosUslugeKM.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblIznosUslugeKM.LocationFloat = New DevExpress.Utils.PointFloat(701.5416!, 68.00003!)
        Me.lblIznosUslugeKM.Name = "lblIznosUslugeKM"
        Me.lblIznosUslugeKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIznosUslugeKM.SizeF = New System.Drawing.SizeF(85.45837!, 12.00007!)
        Me.lblIznosUslugeKM.StylePriority.UseFont = False
        Me.lblIznosUslugeKM.StylePriority.UseTextAlignment = False
        Me.lblIznosUslugeKM.Text = "lblIznosUslugeKM"
        Me.lblIznosUslugeKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel32
        '
        Me.XrLabel32.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([CIJENASA])")})
        Me.XrLabel32.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(440.7285!, 6.00001!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(88.1268!, 12.0!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel32.Summary = XrSummary2
        Me.XrLabel32.Text = "XrLabel32"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel32.TextFormatString = "{0:n2}"
        '
        'XrLabel31
        '
        Me.XrLabel31.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([KOL])")})
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(375.1035!, 6.00001!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(65.62488!, 12.0!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel31.Summary = XrSummary3
        Me.XrLabel31.Text = "XrLabel31"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel31.TextFormatString = "{0:n2}"
        '
        'fldPaketa
        '
        Me.fldPaketa.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.fldPaketa.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldPaketa.CanGrow = False
        Me.fldPaketa.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([CIJENAPOPUSTBEZ])")})
        Me.fldPaketa.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPaketa.LocationFloat = New DevExpress.Utils.PointFloat(436.8336!, 65.54168!)
        Me.fldPaketa.Name = "fldPaketa"
        Me.fldPaketa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPaketa.SizeF = New System.Drawing.SizeF(92.02203!, 12.0!)
        Me.fldPaketa.StylePriority.UseBorders = False
        Me.fldPaketa.StylePriority.UseFont = False
        Me.fldPaketa.StylePriority.UseTextAlignment = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldPaketa.Summary = XrSummary4
        Me.fldPaketa.Text = "fldPaketa"
        Me.fldPaketa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.fldPaketa.TextFormatString = "{0:n2}"
        '
        'lblPaketa
        '
        Me.lblPaketa.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.lblPaketa.CanGrow = False
        Me.lblPaketa.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblPaketa.LocationFloat = New DevExpress.Utils.PointFloat(294.0!, 65.54184!)
        Me.lblPaketa.Name = "lblPaketa"
        Me.lblPaketa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPaketa.SizeF = New System.Drawing.SizeF(142.7085!, 12.00007!)
        Me.lblPaketa.StylePriority.UseFont = False
        Me.lblPaketa.StylePriority.UseTextAlignment = False
        Me.lblPaketa.Text = "lblPaketa"
        Me.lblPaketa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblVrFakture
        '
        Me.lblVrFakture.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.lblVrFakture.CanGrow = False
        Me.lblVrFakture.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblVrFakture.LocationFloat = New DevExpress.Utils.PointFloat(294.0!, 53.54176!)
        Me.lblVrFakture.Name = "lblVrFakture"
        Me.lblVrFakture.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVrFakture.SizeF = New System.Drawing.SizeF(142.7083!, 12.00005!)
        Me.lblVrFakture.StylePriority.UseFont = False
        Me.lblVrFakture.StylePriority.UseTextAlignment = False
        Me.lblVrFakture.Text = "lblVrFakture"
        Me.lblVrFakture.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldUkupnoFaktura
        '
        Me.fldUkupnoFaktura.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.fldUkupnoFaktura.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldUkupnoFaktura.CanGrow = False
        Me.fldUkupnoFaktura.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldUkupnoFaktura.LocationFloat = New DevExpress.Utils.PointFloat(436.8335!, 53.54169!)
        Me.fldUkupnoFaktura.Name = "fldUkupnoFaktura"
        Me.fldUkupnoFaktura.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldUkupnoFaktura.SizeF = New System.Drawing.SizeF(92.02216!, 12.0!)
        Me.fldUkupnoFaktura.StylePriority.UseBorders = False
        Me.fldUkupnoFaktura.StylePriority.UseFont = False
        Me.fldUkupnoFaktura.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        Me.fldUkupnoFaktura.Summary = XrSummary5
        Me.fldUkupnoFaktura.Text = "fldUkupnoFaktura"
        Me.fldUkupnoFaktura.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblVrUgUsl
        '
        Me.lblVrUgUsl.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.lblVrUgUsl.CanGrow = False
        Me.lblVrUgUsl.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblVrUgUsl.LocationFloat = New DevExpress.Utils.PointFloat(294.0!, 41.54167!)
        Me.lblVrUgUsl.Name = "lblVrUgUsl"
        Me.lblVrUgUsl.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVrUgUsl.SizeF = New System.Drawing.SizeF(142.7086!, 12.00005!)
        Me.lblVrUgUsl.StylePriority.UseFont = False
        Me.lblVrUgUsl.StylePriority.UseTextAlignment = False
        Me.lblVrUgUsl.Text = "lblVrUgUsl"
        Me.lblVrUgUsl.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVrijednostMaterijala
        '
        Me.fldVrijednostMaterijala.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.fldVrijednostMaterijala.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldVrijednostMaterijala.CanGrow = False
        Me.fldVrijednostMaterijala.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([CIJENASA])")})
        Me.fldVrijednostMaterijala.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldVrijednostMaterijala.LocationFloat = New DevExpress.Utils.PointFloat(436.8334!, 29.54168!)
        Me.fldVrijednostMaterijala.Name = "fldVrijednostMaterijala"
        Me.fldVrijednostMaterijala.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostMaterijala.SizeF = New System.Drawing.SizeF(92.02197!, 12.0!)
        Me.fldVrijednostMaterijala.StylePriority.UseBorders = False
        Me.fldVrijednostMaterijala.StylePriority.UseFont = False
        Me.fldVrijednostMaterijala.StylePriority.UseTextAlignment = False
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldVrijednostMaterijala.Summary = XrSummary6
        Me.fldVrijednostMaterijala.Text = "fldVrijednostMaterijala"
        Me.fldVrijednostMaterijala.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.fldVrijednostMaterijala.TextFormatString = "{0:n2}"
        '
        'fldVrijednostUsluge
        '
        Me.fldVrijednostUsluge.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.fldVrijednostUsluge.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldVrijednostUsluge.CanGrow = False
        Me.fldVrijednostUsluge.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([IZNOSSA])")})
        Me.fldVrijednostUsluge.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldVrijednostUsluge.LocationFloat = New DevExpress.Utils.PointFloat(436.8337!, 41.54169!)
        Me.fldVrijednostUsluge.Name = "fldVrijednostUsluge"
        Me.fldVrijednostUsluge.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostUsluge.SizeF = New System.Drawing.SizeF(92.02197!, 12.0!)
        Me.fldVrijednostUsluge.StylePriority.UseBorders = False
        Me.fldVrijednostUsluge.StylePriority.UseFont = False
        Me.fldVrijednostUsluge.StylePriority.UseTextAlignment = False
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldVrijednostUsluge.Summary = XrSummary7
        Me.fldVrijednostUsluge.Text = "fldVrijednostUsluge"
        Me.fldVrijednostUsluge.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.fldVrijednostUsluge.TextFormatString = "{0:n2}"
        '
        'lblVrUgMat
        '
        Me.lblVrUgMat.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.lblVrUgMat.CanGrow = False
        Me.lblVrUgMat.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblVrUgMat.LocationFloat = New DevExpress.Utils.PointFloat(294.0!, 29.54165!)
        Me.lblVrUgMat.Name = "lblVrUgMat"
        Me.lblVrUgMat.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVrUgMat.SizeF = New System.Drawing.SizeF(142.7085!, 12.00004!)
        Me.lblVrUgMat.StylePriority.UseFont = False
        Me.lblVrUgMat.StylePriority.UseTextAlignment = False
        Me.lblVrUgMat.Text = "lblVrUgMat"
        Me.lblVrUgMat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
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
        Me.sumIZNOSBEZStavke.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.sumIZNOSBEZStavke.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([IZNOSBEZ])")})
        Me.sumIZNOSBEZStavke.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumIZNOSBEZStavke.LocationFloat = New DevExpress.Utils.PointFloat(670.8302!, 80.00014!)
        Me.sumIZNOSBEZStavke.Name = "sumIZNOSBEZStavke"
        Me.sumIZNOSBEZStavke.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumIZNOSBEZStavke.SizeF = New System.Drawing.SizeF(110.8783!, 9.999999!)
        Me.sumIZNOSBEZStavke.StylePriority.UseFont = False
        Me.sumIZNOSBEZStavke.StylePriority.UseTextAlignment = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumIZNOSBEZStavke.Summary = XrSummary8
        Me.sumIZNOSBEZStavke.Text = "fldIZNOSBEZ"
        Me.sumIZNOSBEZStavke.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.sumIZNOSBEZStavke.TextFormatString = "{0:n2}"
        Me.sumIZNOSBEZStavke.Visible = False
        '
        'sumZaokruzenje
        '
        Me.sumZaokruzenje.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.sumZaokruzenje.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumZaokruzenje.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.sumZaokruzenje.LocationFloat = New DevExpress.Utils.PointFloat(696.2504!, 102.0001!)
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
        Me.lbsZaokruzenje.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.lbsZaokruzenje.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lbsZaokruzenje.LocationFloat = New DevExpress.Utils.PointFloat(652.8546!, 90.00015!)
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
        Me.sumMasaBruto.CanGrow = False
        Me.sumMasaBruto.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[MASABRUTO]")})
        Me.sumMasaBruto.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.sumMasaBruto.LocationFloat = New DevExpress.Utils.PointFloat(198.6799!, 41.5417!)
        Me.sumMasaBruto.Name = "sumMasaBruto"
        Me.sumMasaBruto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumMasaBruto.SizeF = New System.Drawing.SizeF(81.90347!, 12.45835!)
        Me.sumMasaBruto.StylePriority.UseFont = False
        XrSummary9.FormatString = "{0:n2}"
        Me.sumMasaBruto.Summary = XrSummary9
        Me.sumMasaBruto.Text = "sumMasaBruto"
        Me.sumMasaBruto.TextFormatString = "{0:n4}"
        Me.sumMasaBruto.WordWrap = False
        '
        'sumPrelevman
        '
        Me.sumPrelevman.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([PRELEVMAN])")})
        Me.sumPrelevman.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumPrelevman.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 66.00014!)
        Me.sumPrelevman.Name = "sumPrelevman"
        Me.sumPrelevman.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumPrelevman.SizeF = New System.Drawing.SizeF(96.59657!, 12.00002!)
        Me.sumPrelevman.StylePriority.UseFont = False
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumPrelevman.Summary = XrSummary10
        Me.sumPrelevman.Text = "sumPrelevman"
        Me.sumPrelevman.TextFormatString = "{0:n2}"
        '
        'sumTrosarina
        '
        Me.sumTrosarina.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([TROSARINA])")})
        Me.sumTrosarina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumTrosarina.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 54.00012!)
        Me.sumTrosarina.Name = "sumTrosarina"
        Me.sumTrosarina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumTrosarina.SizeF = New System.Drawing.SizeF(96.59657!, 12.00002!)
        Me.sumTrosarina.StylePriority.UseFont = False
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumTrosarina.Summary = XrSummary11
        Me.sumTrosarina.Text = "sumTrosarina"
        Me.sumTrosarina.TextFormatString = "{0:n2}"
        '
        'sumMasa
        '
        Me.sumMasa.CanGrow = False
        Me.sumMasa.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[MASA]")})
        Me.sumMasa.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumMasa.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 41.54177!)
        Me.sumMasa.Name = "sumMasa"
        Me.sumMasa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumMasa.SizeF = New System.Drawing.SizeF(96.59657!, 12.45832!)
        Me.sumMasa.StylePriority.UseFont = False
        XrSummary12.FormatString = "{0:n2}"
        Me.sumMasa.Summary = XrSummary12
        Me.sumMasa.Text = "sumMasa"
        Me.sumMasa.TextFormatString = "{0:n4}"
        Me.sumMasa.WordWrap = False
        '
        'sumZapremina
        '
        Me.sumZapremina.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([ZAPREMINA])")})
        Me.sumZapremina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.sumZapremina.LocationFloat = New DevExpress.Utils.PointFloat(102.0833!, 30.00008!)
        Me.sumZapremina.Name = "sumZapremina"
        Me.sumZapremina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumZapremina.SizeF = New System.Drawing.SizeF(96.59657!, 11.54166!)
        Me.sumZapremina.StylePriority.UseFont = False
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumZapremina.Summary = XrSummary13
        Me.sumZapremina.Text = "sumZapremina"
        Me.sumZapremina.TextFormatString = "{0:n2}"
        '
        'lblPrelevman
        '
        Me.lblPrelevman.CanGrow = False
        Me.lblPrelevman.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblPrelevman.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 66.00014!)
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
        Me.lblTrosarina.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 54.00012!)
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
        Me.lblZapremina.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.00008!)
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
        Me.lblMasa.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 42.0001!)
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
        Me.lbsZaPlatiti.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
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
        Me.sumZaPlatiti.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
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
        Me.sumUplata.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[UPLATA]")})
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
        Me.sumUplata.TextFormatString = "{0:n2}"
        '
        'fldNapomena
        '
        Me.fldNapomena.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[NAPOMENA]")})
        Me.fldNapomena.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNapomena.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 90.00015!)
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
        Me.fldOsnovica.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([OSNOVICA])")})
        Me.fldOsnovica.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldOsnovica.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 18.00004!)
        Me.fldOsnovica.Name = "fldOsnovica"
        Me.fldOsnovica.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldOsnovica.SizeF = New System.Drawing.SizeF(96.5967!, 12.0!)
        Me.fldOsnovica.StylePriority.UseFont = False
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldOsnovica.Summary = XrSummary14
        Me.fldOsnovica.Text = "fldOsnovica"
        Me.fldOsnovica.TextFormatString = "{0:n2}"
        '
        'fldPNB
        '
        Me.fldPNB.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PNB]")})
        Me.fldPNB.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPNB.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 6.00001!)
        Me.fldPNB.Name = "fldPNB"
        Me.fldPNB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPNB.SizeF = New System.Drawing.SizeF(256.1042!, 12.0!)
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
        Me.sumIZNOSSA.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([IZNOSSA])")})
        Me.sumIZNOSSA.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.sumIZNOSSA.LocationFloat = New DevExpress.Utils.PointFloat(701.5417!, 30.00007!)
        Me.sumIZNOSSA.Name = "sumIZNOSSA"
        Me.sumIZNOSSA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumIZNOSSA.SizeF = New System.Drawing.SizeF(85.45819!, 12.0!)
        Me.sumIZNOSSA.StylePriority.UseBorders = False
        Me.sumIZNOSSA.StylePriority.UseFont = False
        Me.sumIZNOSSA.StylePriority.UseTextAlignment = False
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumIZNOSSA.Summary = XrSummary15
        Me.sumIZNOSSA.Text = "fldIZNOSSA"
        Me.sumIZNOSSA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.sumIZNOSSA.TextFormatString = "{0:n2}"
        '
        'sumPDV
        '
        Me.sumPDV.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.sumPDV.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([POREZ_PRECIZNI])")})
        Me.sumPDV.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.sumPDV.LocationFloat = New DevExpress.Utils.PointFloat(701.5416!, 18.00002!)
        Me.sumPDV.Name = "sumPDV"
        Me.sumPDV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumPDV.SizeF = New System.Drawing.SizeF(85.45837!, 11.99998!)
        Me.sumPDV.StylePriority.UseBorders = False
        Me.sumPDV.StylePriority.UseFont = False
        Me.sumPDV.StylePriority.UseTextAlignment = False
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumPDV.Summary = XrSummary16
        Me.sumPDV.Text = "sumPDV"
        Me.sumPDV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.sumPDV.TextFormatString = "{0:n2}"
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
        XrSummary17.FormatString = "{0:n2}"
        Me.sumIZNOSBEZ.Summary = XrSummary17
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
        Me.PBTop.SizeF = New System.Drawing.SizeF(783.9167!, 113.0!)
        Me.PBTop.StylePriority.UseBorders = False
        Me.PBTop.StylePriority.UseBorderWidth = False
        '
        'GHGrupa
        '
        Me.GHGrupa.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldSumIznosGrupa, Me.fldSumCijenaGrupa, Me.fldSumKolGrupa, Me.fldGrupa})
        Me.GHGrupa.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ARTIKAL_GRUPA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHGrupa.HeightF = 22.00002!
        Me.GHGrupa.Name = "GHGrupa"
        Me.GHGrupa.Visible = False
        '
        'fldSumIznosGrupa
        '
        Me.fldSumIznosGrupa.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.fldSumIznosGrupa.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.fldSumIznosGrupa.CanGrow = False
        Me.fldSumIznosGrupa.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([IZNOSBEZ])")})
        Me.fldSumIznosGrupa.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldSumIznosGrupa.LocationFloat = New DevExpress.Utils.PointFloat(668.6816!, 0.0!)
        Me.fldSumIznosGrupa.Name = "fldSumIznosGrupa"
        Me.fldSumIznosGrupa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumIznosGrupa.SizeF = New System.Drawing.SizeF(118.3184!, 21.99999!)
        Me.fldSumIznosGrupa.StylePriority.UseBorderDashStyle = False
        Me.fldSumIznosGrupa.StylePriority.UseBorders = False
        Me.fldSumIznosGrupa.StylePriority.UseFont = False
        Me.fldSumIznosGrupa.StylePriority.UseTextAlignment = False
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumIznosGrupa.Summary = XrSummary18
        Me.fldSumIznosGrupa.Text = "fldSumIznosGrupa"
        Me.fldSumIznosGrupa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.fldSumIznosGrupa.TextFormatString = "{0:n2}"
        '
        'fldSumCijenaGrupa
        '
        Me.fldSumCijenaGrupa.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldSumCijenaGrupa.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldSumCijenaGrupa.CanGrow = False
        Me.fldSumCijenaGrupa.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([CIJENASA])")})
        Me.fldSumCijenaGrupa.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldSumCijenaGrupa.LocationFloat = New DevExpress.Utils.PointFloat(440.7285!, 0.0!)
        Me.fldSumCijenaGrupa.Name = "fldSumCijenaGrupa"
        Me.fldSumCijenaGrupa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumCijenaGrupa.SizeF = New System.Drawing.SizeF(88.12698!, 21.99999!)
        Me.fldSumCijenaGrupa.StylePriority.UseBorderDashStyle = False
        Me.fldSumCijenaGrupa.StylePriority.UseBorders = False
        Me.fldSumCijenaGrupa.StylePriority.UseFont = False
        Me.fldSumCijenaGrupa.StylePriority.UseTextAlignment = False
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumCijenaGrupa.Summary = XrSummary19
        Me.fldSumCijenaGrupa.Text = "fldSumCijenaGrupa"
        Me.fldSumCijenaGrupa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.fldSumCijenaGrupa.TextFormatString = "{0:n2}"
        '
        'fldSumKolGrupa
        '
        Me.fldSumKolGrupa.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldSumKolGrupa.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldSumKolGrupa.CanGrow = False
        Me.fldSumKolGrupa.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([KOL])")})
        Me.fldSumKolGrupa.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldSumKolGrupa.LocationFloat = New DevExpress.Utils.PointFloat(375.1035!, 0.0!)
        Me.fldSumKolGrupa.Name = "fldSumKolGrupa"
        Me.fldSumKolGrupa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumKolGrupa.SizeF = New System.Drawing.SizeF(65.0!, 22.00001!)
        Me.fldSumKolGrupa.StylePriority.UseBorderDashStyle = False
        Me.fldSumKolGrupa.StylePriority.UseBorders = False
        Me.fldSumKolGrupa.StylePriority.UseFont = False
        Me.fldSumKolGrupa.StylePriority.UseTextAlignment = False
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumKolGrupa.Summary = XrSummary20
        Me.fldSumKolGrupa.Text = "fldSumKolGrupa"
        Me.fldSumKolGrupa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.fldSumKolGrupa.TextFormatString = "{0:n2}"
        '
        'fldGrupa
        '
        Me.fldGrupa.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldGrupa.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ARTIKAL_GRUPA]")})
        Me.fldGrupa.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldGrupa.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 0.0!)
        Me.fldGrupa.Name = "fldGrupa"
        Me.fldGrupa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldGrupa.SizeF = New System.Drawing.SizeF(374.75!, 21.99999!)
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
        'lblFakturirao
        '
        Me.lblFakturirao.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblFakturirao.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblFakturirao.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblFakturirao.CanGrow = False
        Me.lblFakturirao.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFakturirao.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 8.124981!)
        Me.lblFakturirao.Name = "lblFakturirao"
        Me.lblFakturirao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFakturirao.SizeF = New System.Drawing.SizeF(203.125!, 16.75!)
        Me.lblFakturirao.StylePriority.UseBorderDashStyle = False
        Me.lblFakturirao.StylePriority.UseBorders = False
        Me.lblFakturirao.StylePriority.UseFont = False
        Me.lblFakturirao.StylePriority.UseTextAlignment = False
        Me.lblFakturirao.Text = "lblFakturirao"
        Me.lblFakturirao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblOvlastena
        '
        Me.lblOvlastena.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblOvlastena.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblOvlastena.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblOvlastena.CanGrow = False
        Me.lblOvlastena.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblOvlastena.LocationFloat = New DevExpress.Utils.PointFloat(305.3338!, 8.125156!)
        Me.lblOvlastena.Name = "lblOvlastena"
        Me.lblOvlastena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOvlastena.SizeF = New System.Drawing.SizeF(203.125!, 16.75!)
        Me.lblOvlastena.StylePriority.UseBorderDashStyle = False
        Me.lblOvlastena.StylePriority.UseBorders = False
        Me.lblOvlastena.StylePriority.UseFont = False
        Me.lblOvlastena.StylePriority.UseTextAlignment = False
        Me.lblOvlastena.Text = "lblOvlastena"
        Me.lblOvlastena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPreuzeo
        '
        Me.lblPreuzeo.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblPreuzeo.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPreuzeo.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPreuzeo.CanGrow = False
        Me.lblPreuzeo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblPreuzeo.LocationFloat = New DevExpress.Utils.PointFloat(583.4582!, 8.125149!)
        Me.lblPreuzeo.Name = "lblPreuzeo"
        Me.lblPreuzeo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPreuzeo.SizeF = New System.Drawing.SizeF(203.125!, 16.75!)
        Me.lblPreuzeo.StylePriority.UseBorderDashStyle = False
        Me.lblPreuzeo.StylePriority.UseBorders = False
        Me.lblPreuzeo.StylePriority.UseFont = False
        Me.lblPreuzeo.StylePriority.UseTextAlignment = False
        Me.lblPreuzeo.Text = "lblPreuzeo"
        Me.lblPreuzeo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblFakturirao2
        '
        Me.lblFakturirao2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblFakturirao2.CanGrow = False
        Me.lblFakturirao2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFakturirao2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 24.87497!)
        Me.lblFakturirao2.Name = "lblFakturirao2"
        Me.lblFakturirao2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFakturirao2.SizeF = New System.Drawing.SizeF(203.125!, 16.75!)
        Me.lblFakturirao2.StylePriority.UseFont = False
        Me.lblFakturirao2.StylePriority.UseTextAlignment = False
        Me.lblFakturirao2.Text = "lblFakturirao2"
        Me.lblFakturirao2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblOvlastena2
        '
        Me.lblOvlastena2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblOvlastena2.CanGrow = False
        Me.lblOvlastena2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblOvlastena2.LocationFloat = New DevExpress.Utils.PointFloat(305.3338!, 24.87498!)
        Me.lblOvlastena2.Name = "lblOvlastena2"
        Me.lblOvlastena2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOvlastena2.SizeF = New System.Drawing.SizeF(203.125!, 16.75!)
        Me.lblOvlastena2.StylePriority.UseFont = False
        Me.lblOvlastena2.StylePriority.UseTextAlignment = False
        Me.lblOvlastena2.Text = "lblOvlastena2"
        Me.lblOvlastena2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GFGrupa
        '
        Me.GFGrupa.HeightF = 0.0!
        Me.GFGrupa.Name = "GFGrupa"
        '
        'GFFaktura
        '
        Me.GFFaktura.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFakturirao2, Me.lblFakturirao, Me.lblOvlastena, Me.lblPreuzeo, Me.lblOvlastena2})
        Me.GFFaktura.HeightF = 62.04183!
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
        Me.XrLabel15.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Faktura.DODATNIOPIS]")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(102.0834!, 0.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(682.9161!, 11.0!)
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
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblKorisnik, Me.XrLabel18, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 15.0!
        Me.PageFooter.Name = "PageFooter"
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
        'NoviStil
        '
        Me.NoviStil.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NoviStil.Name = "NoviStil"
        Me.NoviStil.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'RMFakturaUCD
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GHFaktura, Me.GHNaslovi, Me.GHPredefinisano, Me.GFNaslovi, Me.GHLogo, Me.GHGrupa, Me.GHRTF, Me.GFGrupa, Me.GFFaktura, Me.DetailReport, Me.GFLogo, Me.PageFooter})
        Me.DataMember = "Faktura"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.NoviStil})
        Me.Version = "20.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
