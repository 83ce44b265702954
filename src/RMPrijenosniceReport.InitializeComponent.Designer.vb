Partial Class RMPrijenosniceReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.  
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
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPorez2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNC2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarza2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPorez1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMPC1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarza1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNC1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.redniBroj = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPC2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNC2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMarza2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorez2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPC1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorez1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMarza1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNC1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKataloski = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaSkladiste = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSaSkladista = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBroj = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifraP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMarza2P = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorez2P = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPC1P = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNC2P = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorez1P = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNC1P = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKolicinaP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNazivP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKataloskiP = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRbrP = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMarza1P = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPC2P = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKreirao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPredao = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblPrimio = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel38, Me.XrLabel37, Me.XrLabel16, Me.XrLabel14, Me.XrLabel23, Me.XrLabel22, Me.XrLabel20, Me.fldPorez2, Me.fldNC2, Me.fldMarza2, Me.XrLabel15, Me.fldPorez1, Me.fldMPC1, Me.fldMarza1, Me.XrLabel10, Me.XrLabel12, Me.XrLabel11, Me.XrLabel9, Me.fldNC1, Me.fldKolicina, Me.redniBroj, Me.XrLabel4, Me.XrLabel3, Me.XrLabel36})
        Me.Detail.HeightF = 30.10417!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel38
        '
        Me.XrLabel38.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.NaSkladMarzaPosto", "{0:n0}")})
        Me.XrLabel38.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(839.5554!, 0.104173!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(33.85413!, 15.0!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "XrLabel38"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel37
        '
        Me.XrLabel37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.SaSkladMarzaPosto", "{0:n0}")})
        Me.XrLabel37.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(511.5554!, 0.0!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(33.85413!, 15.0!)
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.Text = "XrLabel37"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel16
        '
        Me.XrLabel16.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZMPV", "{0:n2}")})
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(1004.347!, 15.10417!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(84.65289!, 15.0!)
        Me.XrLabel16.StylePriority.UseBorderDashStyle = False
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "XrLabel16"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel14
        '
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.NaSkladMPC", "{0:n2}")})
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(1004.347!, 0.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(84.65283!, 15.0!)
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "XrLabel14"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel23
        '
        Me.XrLabel23.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZNV", "{0:n2}")})
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(757.5555!, 14.99998!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(82.0!, 14.89583!)
        Me.XrLabel23.StylePriority.UseBorderDashStyle = False
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "XrLabel23"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel22
        '
        Me.XrLabel22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel22.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZPOREZV", "{0:n2}")})
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(922.3471!, 15.10417!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(82.0!, 15.0!)
        Me.XrLabel22.StylePriority.UseBorderDashStyle = False
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "XrLabel22"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel20
        '
        Me.XrLabel20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZMARZAV", "{0:n2}")})
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(839.5555!, 15.10417!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(82.0!, 15.0!)
        Me.XrLabel20.StylePriority.UseBorderDashStyle = False
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "XrLabel20"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldPorez2
        '
        Me.fldPorez2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.NaSkladPorez", "{0:n2}")})
        Me.fldPorez2.LocationFloat = New DevExpress.Utils.PointFloat(922.3471!, 0.0!)
        Me.fldPorez2.Name = "fldPorez2"
        Me.fldPorez2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPorez2.SizeF = New System.Drawing.SizeF(82.0!, 15.0!)
        Me.fldPorez2.StylePriority.UseTextAlignment = False
        Me.fldPorez2.Text = "fldPorez2"
        Me.fldPorez2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldNC2
        '
        Me.fldNC2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.NaSkladNC", "{0:n2}")})
        Me.fldNC2.LocationFloat = New DevExpress.Utils.PointFloat(757.5555!, 0.0!)
        Me.fldNC2.Name = "fldNC2"
        Me.fldNC2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNC2.SizeF = New System.Drawing.SizeF(82.0!, 15.0!)
        Me.fldNC2.StylePriority.UseTextAlignment = False
        Me.fldNC2.Text = "fldNC2"
        Me.fldNC2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldMarza2
        '
        Me.fldMarza2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.NaSkladMarza", "{0:n2}")})
        Me.fldMarza2.LocationFloat = New DevExpress.Utils.PointFloat(873.4095!, 0.0!)
        Me.fldMarza2.Name = "fldMarza2"
        Me.fldMarza2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarza2.SizeF = New System.Drawing.SizeF(48.14594!, 15.0!)
        Me.fldMarza2.StylePriority.UseTextAlignment = False
        Me.fldMarza2.Text = "fldMarza2"
        Me.fldMarza2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel15
        '
        Me.XrLabel15.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.ART_KATBR")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 15.10416!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(100.0!, 15.0!)
        Me.XrLabel15.StylePriority.UseBorderDashStyle = False
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "XrLabel15"
        '
        'fldPorez1
        '
        Me.fldPorez1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.SaSkladPorez", "{0:n2}")})
        Me.fldPorez1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldPorez1.LocationFloat = New DevExpress.Utils.PointFloat(593.5555!, 0.0!)
        Me.fldPorez1.Name = "fldPorez1"
        Me.fldPorez1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPorez1.SizeF = New System.Drawing.SizeF(82.0!, 15.0!)
        Me.fldPorez1.StylePriority.UseFont = False
        Me.fldPorez1.StylePriority.UseTextAlignment = False
        Me.fldPorez1.Text = "fldPorez1"
        Me.fldPorez1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldMPC1
        '
        Me.fldMPC1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.SaSkladMPC", "{0:n2}")})
        Me.fldMPC1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldMPC1.LocationFloat = New DevExpress.Utils.PointFloat(675.5555!, 0.0!)
        Me.fldMPC1.Name = "fldMPC1"
        Me.fldMPC1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMPC1.SizeF = New System.Drawing.SizeF(82.0!, 15.0!)
        Me.fldMPC1.StylePriority.UseFont = False
        Me.fldMPC1.StylePriority.UseTextAlignment = False
        Me.fldMPC1.Text = "fldMPC1"
        Me.fldMPC1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldMarza1
        '
        Me.fldMarza1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.SaSkladMarza", "{0:n2}")})
        Me.fldMarza1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldMarza1.LocationFloat = New DevExpress.Utils.PointFloat(545.4095!, 0.0!)
        Me.fldMarza1.Name = "fldMarza1"
        Me.fldMarza1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarza1.SizeF = New System.Drawing.SizeF(48.14587!, 15.0!)
        Me.fldMarza1.StylePriority.UseFont = False
        Me.fldMarza1.StylePriority.UseTextAlignment = False
        Me.fldMarza1.Text = "fldMarza1"
        Me.fldMarza1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel10
        '
        Me.XrLabel10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_IZLAZMARZAV", "{0:n2}")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(511.5554!, 14.99998!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(82.00009!, 15.0!)
        Me.XrLabel10.StylePriority.UseBorderDashStyle = False
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel12
        '
        Me.XrLabel12.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_IZLAZMPV", "{0:n2}")})
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(675.5555!, 14.99998!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(82.0!, 15.0!)
        Me.XrLabel12.StylePriority.UseBorderDashStyle = False
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "XrLabel12"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel11
        '
        Me.XrLabel11.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_IZLAZPOREZV", "{0:n2}")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(593.5555!, 14.99998!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(81.99988!, 15.0!)
        Me.XrLabel11.StylePriority.UseBorderDashStyle = False
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "[RMS_IZLAZPOREZV]"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel9
        '
        Me.XrLabel9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_IZLAZNV", "{0:n2}")})
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(429.5554!, 14.99998!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(81.99997!, 15.0!)
        Me.XrLabel9.StylePriority.UseBorderDashStyle = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldNC1
        '
        Me.fldNC1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.SaSkladNC", "{0:n2}")})
        Me.fldNC1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldNC1.LocationFloat = New DevExpress.Utils.PointFloat(429.5554!, 0.0!)
        Me.fldNC1.Name = "fldNC1"
        Me.fldNC1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNC1.SizeF = New System.Drawing.SizeF(82.00006!, 15.0!)
        Me.fldNC1.StylePriority.UseFont = False
        Me.fldNC1.StylePriority.UseTextAlignment = False
        Me.fldNC1.Text = "fldNC1"
        Me.fldNC1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldKolicina
        '
        Me.fldKolicina.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.fldKolicina.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldKolicina.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldKolicina.CanGrow = False
        Me.fldKolicina.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_IZLAZ", "{0:n2}")})
        Me.fldKolicina.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldKolicina.LocationFloat = New DevExpress.Utils.PointFloat(349.5554!, 0.0!)
        Me.fldKolicina.Name = "fldKolicina"
        Me.fldKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicina.SizeF = New System.Drawing.SizeF(79.99991!, 15.0!)
        Me.fldKolicina.StylePriority.UseBorderDashStyle = False
        Me.fldKolicina.StylePriority.UseBorders = False
        Me.fldKolicina.StylePriority.UseFont = False
        Me.fldKolicina.StylePriority.UseTextAlignment = False
        Me.fldKolicina.Text = "fldKolicina"
        Me.fldKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'redniBroj
        '
        Me.redniBroj.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.redniBroj.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.redniBroj.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.redniBroj.CanGrow = False
        Me.redniBroj.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.redniBroj.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.redniBroj.Name = "redniBroj"
        Me.redniBroj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.redniBroj.SizeF = New System.Drawing.SizeF(39.58333!, 29.99999!)
        Me.redniBroj.StylePriority.UseBorderDashStyle = False
        Me.redniBroj.StylePriority.UseBorders = False
        Me.redniBroj.StylePriority.UseFont = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.redniBroj.Summary = XrSummary1
        Me.redniBroj.Text = "redniBroj"
        '
        'XrLabel4
        '
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_SIFRA")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(100.0!, 15.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel3
        '
        Me.XrLabel3.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(139.5833!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(209.9721!, 30.0!)
        Me.XrLabel3.StylePriority.UseBorderDashStyle = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "[ART_NAZIV] ([ART_JM]) [RMS_TARIFA]: [RMS_POREZPOS]"
        '
        'XrLabel36
        '
        Me.XrLabel36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel36.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ROK")})
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(349.5554!, 15.0!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(80.0!, 15.0!)
        Me.XrLabel36.StylePriority.UseBorderDashStyle = False
        Me.XrLabel36.StylePriority.UseBorders = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = "XrLabel36"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 45.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 45.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel42, Me.lblMPC2, Me.lblNC2, Me.lblMarza2, Me.lblPorez2, Me.XrLabel13, Me.XrLabel8, Me.XrLabel7, Me.XrLabel17, Me.lblMPC1, Me.lblPorez1, Me.lblMarza1, Me.lblNC1, Me.lblKolicina, Me.lblNaziv, Me.lblKataloski, Me.XrLabel49, Me.lblRBr, Me.XrLabel51, Me.lblSifra, Me.lblNaSkladiste, Me.XrLabel6, Me.XrLabel5, Me.lblSaSkladista, Me.lblBroj, Me.lblDatum, Me.XrLabel1, Me.XrLabel2, Me.txtTitle, Me.txtMojaFirma, Me.XrLabel39})
        Me.ReportHeader.HeightF = 226.0418!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel42
        '
        Me.XrLabel42.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(839.5555!, 192.0418!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(33.85394!, 18.0!)
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        Me.XrLabel42.Text = "%"
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblMPC2
        '
        Me.lblMPC2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblMPC2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMPC2.CanGrow = False
        Me.lblMPC2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMPC2.LocationFloat = New DevExpress.Utils.PointFloat(1004.347!, 192.0418!)
        Me.lblMPC2.Name = "lblMPC2"
        Me.lblMPC2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMPC2.SizeF = New System.Drawing.SizeF(84.65283!, 34.00002!)
        Me.lblMPC2.StylePriority.UseBorders = False
        Me.lblMPC2.StylePriority.UseFont = False
        Me.lblMPC2.StylePriority.UsePadding = False
        Me.lblMPC2.StylePriority.UseTextAlignment = False
        Me.lblMPC2.Text = "lblMPC2"
        Me.lblMPC2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNC2
        '
        Me.lblNC2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblNC2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNC2.CanGrow = False
        Me.lblNC2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNC2.LocationFloat = New DevExpress.Utils.PointFloat(757.5554!, 192.0416!)
        Me.lblNC2.Name = "lblNC2"
        Me.lblNC2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblNC2.SizeF = New System.Drawing.SizeF(82.0!, 34.00002!)
        Me.lblNC2.StylePriority.UseBorders = False
        Me.lblNC2.StylePriority.UseFont = False
        Me.lblNC2.StylePriority.UsePadding = False
        Me.lblNC2.StylePriority.UseTextAlignment = False
        Me.lblNC2.Text = "lblNC2"
        Me.lblNC2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblMarza2
        '
        Me.lblMarza2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblMarza2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMarza2.CanGrow = False
        Me.lblMarza2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMarza2.LocationFloat = New DevExpress.Utils.PointFloat(839.5554!, 192.0416!)
        Me.lblMarza2.Name = "lblMarza2"
        Me.lblMarza2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMarza2.SizeF = New System.Drawing.SizeF(82.00006!, 34.00002!)
        Me.lblMarza2.StylePriority.UseBorders = False
        Me.lblMarza2.StylePriority.UseFont = False
        Me.lblMarza2.StylePriority.UsePadding = False
        Me.lblMarza2.StylePriority.UseTextAlignment = False
        Me.lblMarza2.Text = "lblMarza2"
        Me.lblMarza2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPorez2
        '
        Me.lblPorez2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblPorez2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPorez2.CanGrow = False
        Me.lblPorez2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPorez2.LocationFloat = New DevExpress.Utils.PointFloat(922.3471!, 192.0416!)
        Me.lblPorez2.Name = "lblPorez2"
        Me.lblPorez2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblPorez2.SizeF = New System.Drawing.SizeF(82.0!, 34.00002!)
        Me.lblPorez2.StylePriority.UseBorders = False
        Me.lblPorez2.StylePriority.UseFont = False
        Me.lblPorez2.StylePriority.UsePadding = False
        Me.lblPorez2.StylePriority.UseTextAlignment = False
        Me.lblPorez2.Text = "lblPorez2"
        Me.lblPorez2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(349.5554!, 175.0416!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(79.99994!, 17.0!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = " "
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(139.5833!, 175.0417!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(209.9721!, 16.99998!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = " "
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(757.5554!, 175.0416!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(331.4446!, 16.99998!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "[NaSkladID] - [NaSkladNazivPravi]"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(429.5554!, 175.0416!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(327.9999!, 16.99991!)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "[SaSkladID] - [SaSkladNazivPravi]"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMPC1
        '
        Me.lblMPC1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblMPC1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMPC1.CanGrow = False
        Me.lblMPC1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMPC1.LocationFloat = New DevExpress.Utils.PointFloat(675.5554!, 192.0417!)
        Me.lblMPC1.Name = "lblMPC1"
        Me.lblMPC1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMPC1.SizeF = New System.Drawing.SizeF(82.0!, 34.00002!)
        Me.lblMPC1.StylePriority.UseBorders = False
        Me.lblMPC1.StylePriority.UseFont = False
        Me.lblMPC1.StylePriority.UsePadding = False
        Me.lblMPC1.StylePriority.UseTextAlignment = False
        Me.lblMPC1.Text = "lblMPC1"
        Me.lblMPC1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPorez1
        '
        Me.lblPorez1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblPorez1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPorez1.CanGrow = False
        Me.lblPorez1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPorez1.LocationFloat = New DevExpress.Utils.PointFloat(593.5554!, 192.0418!)
        Me.lblPorez1.Name = "lblPorez1"
        Me.lblPorez1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblPorez1.SizeF = New System.Drawing.SizeF(82.0!, 34.00002!)
        Me.lblPorez1.StylePriority.UseBorders = False
        Me.lblPorez1.StylePriority.UseFont = False
        Me.lblPorez1.StylePriority.UsePadding = False
        Me.lblPorez1.StylePriority.UseTextAlignment = False
        Me.lblPorez1.Text = "lblPorez1"
        Me.lblPorez1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblMarza1
        '
        Me.lblMarza1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblMarza1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMarza1.CanGrow = False
        Me.lblMarza1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMarza1.LocationFloat = New DevExpress.Utils.PointFloat(511.5552!, 192.0415!)
        Me.lblMarza1.Name = "lblMarza1"
        Me.lblMarza1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMarza1.SizeF = New System.Drawing.SizeF(82.00018!, 34.00002!)
        Me.lblMarza1.StylePriority.UseBorders = False
        Me.lblMarza1.StylePriority.UseFont = False
        Me.lblMarza1.StylePriority.UsePadding = False
        Me.lblMarza1.StylePriority.UseTextAlignment = False
        Me.lblMarza1.Text = "lblMarza1"
        Me.lblMarza1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNC1
        '
        Me.lblNC1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblNC1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNC1.CanGrow = False
        Me.lblNC1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNC1.LocationFloat = New DevExpress.Utils.PointFloat(429.5554!, 192.0415!)
        Me.lblNC1.Name = "lblNC1"
        Me.lblNC1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblNC1.SizeF = New System.Drawing.SizeF(82.0!, 34.00002!)
        Me.lblNC1.StylePriority.UseBorders = False
        Me.lblNC1.StylePriority.UseFont = False
        Me.lblNC1.StylePriority.UsePadding = False
        Me.lblNC1.StylePriority.UseTextAlignment = False
        Me.lblNC1.Text = "lblNC1"
        Me.lblNC1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblKolicina
        '
        Me.lblKolicina.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblKolicina.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKolicina.CanGrow = False
        Me.lblKolicina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKolicina.LocationFloat = New DevExpress.Utils.PointFloat(349.5554!, 192.0417!)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblKolicina.SizeF = New System.Drawing.SizeF(80.0!, 33.99992!)
        Me.lblKolicina.StylePriority.UseBorders = False
        Me.lblKolicina.StylePriority.UseFont = False
        Me.lblKolicina.StylePriority.UsePadding = False
        Me.lblKolicina.StylePriority.UseTextAlignment = False
        Me.lblKolicina.Text = "lblKolicina"
        Me.lblKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNaziv
        '
        Me.lblNaziv.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblNaziv.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNaziv.CanGrow = False
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(139.5833!, 192.0418!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(209.9721!, 33.99998!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UsePadding = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblKataloski
        '
        Me.lblKataloski.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblKataloski.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKataloski.CanGrow = False
        Me.lblKataloski.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKataloski.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 209.0418!)
        Me.lblKataloski.Name = "lblKataloski"
        Me.lblKataloski.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKataloski.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.lblKataloski.StylePriority.UseBorders = False
        Me.lblKataloski.StylePriority.UseFont = False
        Me.lblKataloski.Text = "lblKataloski"
        '
        'XrLabel49
        '
        Me.XrLabel49.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 209.0417!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(39.58332!, 17.0!)
        Me.XrLabel49.StylePriority.UseBorders = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.Text = " "
        '
        'lblRBr
        '
        Me.lblRBr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRBr.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 192.0417!)
        Me.lblRBr.Name = "lblRBr"
        Me.lblRBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBr.SizeF = New System.Drawing.SizeF(39.58332!, 16.99998!)
        Me.lblRBr.StylePriority.UseFont = False
        Me.lblRBr.Text = "lblRBr"
        '
        'XrLabel51
        '
        Me.XrLabel51.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 175.0417!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(39.58332!, 16.99998!)
        Me.XrLabel51.StylePriority.UseBorders = False
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.Text = " "
        '
        'lblSifra
        '
        Me.lblSifra.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 175.0417!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 2, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(100.0!, 34.0!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UsePadding = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblNaSkladiste
        '
        Me.lblNaSkladiste.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblNaSkladiste.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 139.125!)
        Me.lblNaSkladiste.Name = "lblNaSkladiste"
        Me.lblNaSkladiste.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaSkladiste.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblNaSkladiste.StylePriority.UseFont = False
        Me.lblNaSkladiste.StylePriority.UseTextAlignment = False
        Me.lblNaSkladiste.Text = "lblNaSkladiste"
        Me.lblNaSkladiste.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 121.125!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(969.0!, 18.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "[SaSkladID] - [SaSkladNazivPravi]"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 139.125!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(969.0!, 17.99998!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "[NaSkladID] - [NaSkladNazivPravi]"
        '
        'lblSaSkladista
        '
        Me.lblSaSkladista.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSaSkladista.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 121.125!)
        Me.lblSaSkladista.Name = "lblSaSkladista"
        Me.lblSaSkladista.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSaSkladista.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblSaSkladista.StylePriority.UseFont = False
        Me.lblSaSkladista.Text = "lblSaSkladista"
        '
        'lblBroj
        '
        Me.lblBroj.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblBroj.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 85.125!)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBroj.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblBroj.StylePriority.UseFont = False
        Me.lblBroj.Text = "lblBroj"
        '
        'lblDatum
        '
        Me.lblDatum.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDatum.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 103.125!)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatum.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblDatum.StylePriority.UseFont = False
        Me.lblDatum.Text = "lblDatum"
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMZ_DOK")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(109.9999!, 85.125!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMZ_DATDOK", "{0:dd.MM.yyyy}")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(109.9999!, 103.125!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'txtTitle
        '
        Me.txtTitle.CanGrow = False
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 31.25!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(747.0!, 28.7415!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UsePadding = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtTitle.WordWrap = False
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(732.2178!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'XrLabel39
        '
        Me.XrLabel39.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(511.5553!, 192.0418!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(33.85425!, 18.0!)
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        Me.XrLabel39.Text = "%"
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtUser, Me.XrPageInfo1, Me.txtCopyRight})
        Me.PageFooter.HeightF = 17.70833!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(580.4583!, 8.477105E-05!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(508.5417!, 17.29157!)
        Me.txtUser.StylePriority.UseBorders = False
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(480.4583!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(99.99997!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(480.4582!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel41, Me.lblSifraP, Me.lblMarza2P, Me.lblPorez2P, Me.XrLabel35, Me.XrLabel34, Me.XrLabel33, Me.XrLabel32, Me.lblMPC1P, Me.lblNC2P, Me.lblPorez1P, Me.lblNC1P, Me.lblKolicinaP, Me.lblNazivP, Me.lblKataloskiP, Me.XrLabel24, Me.lblRbrP, Me.XrLabel19, Me.lblMarza1P, Me.lblMPC2P, Me.XrLabel40})
        Me.PageHeader.HeightF = 75.00014!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.PrintOn = DevExpress.XtraReports.UI.PrintOnPages.NotWithReportHeader
        '
        'XrLabel41
        '
        Me.XrLabel41.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(839.5555!, 39.99999!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(33.85394!, 18.0!)
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        Me.XrLabel41.Text = "%"
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblSifraP
        '
        Me.lblSifraP.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifraP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSifraP.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 24.0!)
        Me.lblSifraP.Name = "lblSifraP"
        Me.lblSifraP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 2, 100.0!)
        Me.lblSifraP.SizeF = New System.Drawing.SizeF(100.0!, 34.0!)
        Me.lblSifraP.StylePriority.UseBorders = False
        Me.lblSifraP.StylePriority.UseFont = False
        Me.lblSifraP.StylePriority.UsePadding = False
        Me.lblSifraP.StylePriority.UseTextAlignment = False
        Me.lblSifraP.Text = "lblSifra"
        Me.lblSifraP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblMarza2P
        '
        Me.lblMarza2P.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblMarza2P.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMarza2P.CanGrow = False
        Me.lblMarza2P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMarza2P.LocationFloat = New DevExpress.Utils.PointFloat(839.5554!, 40.99986!)
        Me.lblMarza2P.Name = "lblMarza2P"
        Me.lblMarza2P.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMarza2P.SizeF = New System.Drawing.SizeF(82.0!, 34.00001!)
        Me.lblMarza2P.StylePriority.UseBorders = False
        Me.lblMarza2P.StylePriority.UseFont = False
        Me.lblMarza2P.StylePriority.UsePadding = False
        Me.lblMarza2P.StylePriority.UseTextAlignment = False
        Me.lblMarza2P.Text = "lblMarza2"
        Me.lblMarza2P.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPorez2P
        '
        Me.lblPorez2P.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblPorez2P.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPorez2P.CanGrow = False
        Me.lblPorez2P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPorez2P.LocationFloat = New DevExpress.Utils.PointFloat(922.3471!, 40.9999!)
        Me.lblPorez2P.Name = "lblPorez2P"
        Me.lblPorez2P.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblPorez2P.SizeF = New System.Drawing.SizeF(82.0!, 34.00002!)
        Me.lblPorez2P.StylePriority.UseBorders = False
        Me.lblPorez2P.StylePriority.UseFont = False
        Me.lblPorez2P.StylePriority.UsePadding = False
        Me.lblPorez2P.StylePriority.UseTextAlignment = False
        Me.lblPorez2P.Text = "lblPorez2"
        Me.lblPorez2P.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel35
        '
        Me.XrLabel35.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(349.5554!, 23.99982!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(79.99994!, 17.0!)
        Me.XrLabel35.StylePriority.UseBorders = False
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.Text = " "
        '
        'XrLabel34
        '
        Me.XrLabel34.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(139.5833!, 24.00008!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(209.9721!, 16.99998!)
        Me.XrLabel34.StylePriority.UseBorders = False
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.Text = " "
        '
        'XrLabel33
        '
        Me.XrLabel33.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel33.CanGrow = False
        Me.XrLabel33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(757.5554!, 23.99991!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(331.4446!, 16.99998!)
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "[NaSkladID] - [NaSkladNazivPravi]"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel32
        '
        Me.XrLabel32.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel32.CanGrow = False
        Me.XrLabel32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(429.5554!, 23.99991!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(327.9999!, 16.99991!)
        Me.XrLabel32.StylePriority.UseBorders = False
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "[SaSkladID] - [SaSkladNazivPravi]"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMPC1P
        '
        Me.lblMPC1P.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblMPC1P.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMPC1P.CanGrow = False
        Me.lblMPC1P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMPC1P.LocationFloat = New DevExpress.Utils.PointFloat(675.5554!, 41.00003!)
        Me.lblMPC1P.Name = "lblMPC1P"
        Me.lblMPC1P.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMPC1P.SizeF = New System.Drawing.SizeF(82.0!, 34.00002!)
        Me.lblMPC1P.StylePriority.UseBorders = False
        Me.lblMPC1P.StylePriority.UseFont = False
        Me.lblMPC1P.StylePriority.UsePadding = False
        Me.lblMPC1P.StylePriority.UseTextAlignment = False
        Me.lblMPC1P.Text = "lblMPC1"
        Me.lblMPC1P.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNC2P
        '
        Me.lblNC2P.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblNC2P.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNC2P.CanGrow = False
        Me.lblNC2P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNC2P.LocationFloat = New DevExpress.Utils.PointFloat(757.5555!, 40.9999!)
        Me.lblNC2P.Name = "lblNC2P"
        Me.lblNC2P.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblNC2P.SizeF = New System.Drawing.SizeF(82.0!, 34.00002!)
        Me.lblNC2P.StylePriority.UseBorders = False
        Me.lblNC2P.StylePriority.UseFont = False
        Me.lblNC2P.StylePriority.UsePadding = False
        Me.lblNC2P.StylePriority.UseTextAlignment = False
        Me.lblNC2P.Text = "lblNC2"
        Me.lblNC2P.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPorez1P
        '
        Me.lblPorez1P.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblPorez1P.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPorez1P.CanGrow = False
        Me.lblPorez1P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPorez1P.LocationFloat = New DevExpress.Utils.PointFloat(593.5554!, 41.00007!)
        Me.lblPorez1P.Name = "lblPorez1P"
        Me.lblPorez1P.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblPorez1P.SizeF = New System.Drawing.SizeF(82.0!, 34.00002!)
        Me.lblPorez1P.StylePriority.UseBorders = False
        Me.lblPorez1P.StylePriority.UseFont = False
        Me.lblPorez1P.StylePriority.UsePadding = False
        Me.lblPorez1P.StylePriority.UseTextAlignment = False
        Me.lblPorez1P.Text = "lblPorez1"
        Me.lblPorez1P.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNC1P
        '
        Me.lblNC1P.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblNC1P.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNC1P.CanGrow = False
        Me.lblNC1P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNC1P.LocationFloat = New DevExpress.Utils.PointFloat(429.5554!, 40.99982!)
        Me.lblNC1P.Name = "lblNC1P"
        Me.lblNC1P.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblNC1P.SizeF = New System.Drawing.SizeF(82.0!, 34.00002!)
        Me.lblNC1P.StylePriority.UseBorders = False
        Me.lblNC1P.StylePriority.UseFont = False
        Me.lblNC1P.StylePriority.UsePadding = False
        Me.lblNC1P.StylePriority.UseTextAlignment = False
        Me.lblNC1P.Text = "lblNC1"
        Me.lblNC1P.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblKolicinaP
        '
        Me.lblKolicinaP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblKolicinaP.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKolicinaP.CanGrow = False
        Me.lblKolicinaP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKolicinaP.LocationFloat = New DevExpress.Utils.PointFloat(349.5554!, 41.00003!)
        Me.lblKolicinaP.Name = "lblKolicinaP"
        Me.lblKolicinaP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblKolicinaP.SizeF = New System.Drawing.SizeF(80.0!, 33.99992!)
        Me.lblKolicinaP.StylePriority.UseBorders = False
        Me.lblKolicinaP.StylePriority.UseFont = False
        Me.lblKolicinaP.StylePriority.UsePadding = False
        Me.lblKolicinaP.StylePriority.UseTextAlignment = False
        Me.lblKolicinaP.Text = "lblKolicina"
        Me.lblKolicinaP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNazivP
        '
        Me.lblNazivP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblNazivP.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNazivP.CanGrow = False
        Me.lblNazivP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNazivP.LocationFloat = New DevExpress.Utils.PointFloat(139.5833!, 41.00015!)
        Me.lblNazivP.Name = "lblNazivP"
        Me.lblNazivP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblNazivP.SizeF = New System.Drawing.SizeF(209.9721!, 33.99998!)
        Me.lblNazivP.StylePriority.UseBorders = False
        Me.lblNazivP.StylePriority.UseFont = False
        Me.lblNazivP.StylePriority.UsePadding = False
        Me.lblNazivP.StylePriority.UseTextAlignment = False
        Me.lblNazivP.Text = "lblNaziv"
        Me.lblNazivP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblKataloskiP
        '
        Me.lblKataloskiP.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblKataloskiP.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKataloskiP.CanGrow = False
        Me.lblKataloskiP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKataloskiP.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 58.00014!)
        Me.lblKataloskiP.Name = "lblKataloskiP"
        Me.lblKataloskiP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKataloskiP.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.lblKataloskiP.StylePriority.UseBorders = False
        Me.lblKataloskiP.StylePriority.UseFont = False
        Me.lblKataloskiP.Text = "lblKataloski"
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 58.00002!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(39.58332!, 17.0!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.Text = " "
        '
        'lblRbrP
        '
        Me.lblRbrP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRbrP.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 41.00003!)
        Me.lblRbrP.Name = "lblRbrP"
        Me.lblRbrP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRbrP.SizeF = New System.Drawing.SizeF(39.58332!, 16.99998!)
        Me.lblRbrP.StylePriority.UseFont = False
        Me.lblRbrP.Text = "lblRBr"
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 24.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(39.58332!, 16.99998!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.Text = " "
        '
        'lblMarza1P
        '
        Me.lblMarza1P.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblMarza1P.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMarza1P.CanGrow = False
        Me.lblMarza1P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMarza1P.LocationFloat = New DevExpress.Utils.PointFloat(511.5555!, 40.99992!)
        Me.lblMarza1P.Name = "lblMarza1P"
        Me.lblMarza1P.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMarza1P.SizeF = New System.Drawing.SizeF(81.99982!, 34.00002!)
        Me.lblMarza1P.StylePriority.UseBorders = False
        Me.lblMarza1P.StylePriority.UseFont = False
        Me.lblMarza1P.StylePriority.UsePadding = False
        Me.lblMarza1P.StylePriority.UseTextAlignment = False
        Me.lblMarza1P.Text = "lblMarza1"
        Me.lblMarza1P.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblMPC2P
        '
        Me.lblMPC2P.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.lblMPC2P.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMPC2P.CanGrow = False
        Me.lblMPC2P.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMPC2P.LocationFloat = New DevExpress.Utils.PointFloat(1004.347!, 41.00012!)
        Me.lblMPC2P.Name = "lblMPC2P"
        Me.lblMPC2P.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 0, 100.0!)
        Me.lblMPC2P.SizeF = New System.Drawing.SizeF(84.65283!, 34.00002!)
        Me.lblMPC2P.StylePriority.UseBorders = False
        Me.lblMPC2P.StylePriority.UseFont = False
        Me.lblMPC2P.StylePriority.UsePadding = False
        Me.lblMPC2P.StylePriority.UseTextAlignment = False
        Me.lblMPC2P.Text = "lblMPC2"
        Me.lblMPC2P.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel40
        '
        Me.XrLabel40.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(511.5552!, 39.99999!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(33.85437!, 18.0!)
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        Me.XrLabel40.Text = "%"
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblKreirao
        '
        Me.lblKreirao.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblKreirao.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblKreirao.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 55.20833!)
        Me.lblKreirao.Name = "lblKreirao"
        Me.lblKreirao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKreirao.SizeF = New System.Drawing.SizeF(279.1667!, 23.0!)
        Me.lblKreirao.StylePriority.UseBorderDashStyle = False
        Me.lblKreirao.StylePriority.UseBorders = False
        Me.lblKreirao.StylePriority.UseTextAlignment = False
        Me.lblKreirao.Text = "lblKreirao"
        Me.lblKreirao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPredao
        '
        Me.lblPredao.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPredao.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPredao.LocationFloat = New DevExpress.Utils.PointFloat(396.3888!, 55.20833!)
        Me.lblPredao.Name = "lblPredao"
        Me.lblPredao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPredao.SizeF = New System.Drawing.SizeF(279.1667!, 23.0!)
        Me.lblPredao.StylePriority.UseBorderDashStyle = False
        Me.lblPredao.StylePriority.UseBorders = False
        Me.lblPredao.StylePriority.UseTextAlignment = False
        Me.lblPredao.Text = "lblPredao"
        Me.lblPredao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPrimio, Me.lblPredao, Me.lblKreirao})
        Me.ReportFooter.HeightF = 100.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblPrimio
        '
        Me.lblPrimio.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPrimio.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPrimio.LocationFloat = New DevExpress.Utils.PointFloat(809.8334!, 55.20833!)
        Me.lblPrimio.Name = "lblPrimio"
        Me.lblPrimio.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrimio.SizeF = New System.Drawing.SizeF(279.1667!, 23.0!)
        Me.lblPrimio.StylePriority.UseBorderDashStyle = False
        Me.lblPrimio.StylePriority.UseBorders = False
        Me.lblPrimio.StylePriority.UseTextAlignment = False
        Me.lblPrimio.Text = "lblPrimio"
        Me.lblPrimio.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel18
        '
        Me.XrLabel18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_IZLAZNV")})
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.1042048!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(511.5554!, 15.0!)
        Me.XrLabel18.StylePriority.UseBorderDashStyle = False
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel18.Summary = XrSummary2
        Me.XrLabel18.Text = "XrLabel18"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel21
        '
        Me.XrLabel21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_IZLAZPOREZV")})
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(593.5554!, 0.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(81.99988!, 15.0!)
        Me.XrLabel21.StylePriority.UseBorderDashStyle = False
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel21.Summary = XrSummary8
        Me.XrLabel21.Text = "XrLabel21"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel25
        '
        Me.XrLabel25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_IZLAZMPV")})
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(675.5554!, 0.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(82.0!, 15.0!)
        Me.XrLabel25.StylePriority.UseBorderDashStyle = False
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        XrSummary12.FormatString = "{0:n2}"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel25.Summary = XrSummary12
        Me.XrLabel25.Text = "XrLabel25"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel26
        '
        Me.XrLabel26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_IZLAZMARZAV")})
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(511.5553!, 0.0!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(82.00009!, 15.0!)
        Me.XrLabel26.StylePriority.UseBorderDashStyle = False
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        XrSummary13.FormatString = "{0:n2}"
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel26.Summary = XrSummary13
        Me.XrLabel26.Text = "XrLabel26"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel27
        '
        Me.XrLabel27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZMARZAV")})
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(839.5553!, 0.1042048!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(82.0!, 15.0!)
        Me.XrLabel27.StylePriority.UseBorderDashStyle = False
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel27.Summary = XrSummary5
        Me.XrLabel27.Text = "XrLabel27"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel28
        '
        Me.XrLabel28.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZPOREZV")})
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(922.347!, 0.1042048!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(82.0!, 15.0!)
        Me.XrLabel28.StylePriority.UseBorderDashStyle = False
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel28.Summary = XrSummary7
        Me.XrLabel28.Text = "XrLabel28"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel29
        '
        Me.XrLabel29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZNV")})
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(757.5554!, 0.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(82.0!, 14.89583!)
        Me.XrLabel29.StylePriority.UseBorderDashStyle = False
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:n2}"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel29.Summary = XrSummary11
        Me.XrLabel29.Text = "XrLabel29"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel30
        '
        Me.XrLabel30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZMPV")})
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(1004.347!, 0.1042048!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(84.65289!, 15.0!)
        Me.XrLabel30.StylePriority.UseBorderDashStyle = False
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel30.Summary = XrSummary6
        Me.XrLabel30.Text = "XrLabel30"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel45, Me.XrLabel46, Me.XrLabel44, Me.XrLabel43, Me.XrLabel31, Me.XrLabel29, Me.XrLabel30, Me.XrLabel28, Me.XrLabel27, Me.XrLabel26, Me.XrLabel25, Me.XrLabel21, Me.XrLabel18})
        Me.GroupFooter1.HeightF = 53.10426!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrLabel45
        '
        Me.XrLabel45.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel45.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel45.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_ULAZVPV")})
        Me.XrLabel45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(925.0001!, 15.10423!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(163.9999!, 15.0!)
        Me.XrLabel45.StylePriority.UseBorderDashStyle = False
        Me.XrLabel45.StylePriority.UseBorders = False
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel45.Summary = XrSummary4
        Me.XrLabel45.Text = "XrLabel45"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel46
        '
        Me.XrLabel46.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel46.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel46.CanGrow = False
        Me.XrLabel46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(757.5555!, 15.10423!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(167.4447!, 15.0!)
        Me.XrLabel46.StylePriority.UseBorderDashStyle = False
        Me.XrLabel46.StylePriority.UseBorders = False
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.StylePriority.UseTextAlignment = False
        Me.XrLabel46.Text = "VPV:"
        Me.XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel44
        '
        Me.XrLabel44.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel44.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel44.CanGrow = False
        Me.XrLabel44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(429.5554!, 15.10423!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(163.9999!, 15.0!)
        Me.XrLabel44.StylePriority.UseBorderDashStyle = False
        Me.XrLabel44.StylePriority.UseBorders = False
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.StylePriority.UseTextAlignment = False
        Me.XrLabel44.Text = "VPV:"
        Me.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel43
        '
        Me.XrLabel43.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel43.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel43.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMS_IZLAZVPV")})
        Me.XrLabel43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(593.5553!, 15.10423!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(163.9999!, 15.0!)
        Me.XrLabel43.StylePriority.UseBorderDashStyle = False
        Me.XrLabel43.StylePriority.UseBorders = False
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel43.Summary = XrSummary3
        Me.XrLabel43.Text = "XrLabel43"
        Me.XrLabel43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel31
        '
        Me.XrLabel31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Prijenosnice.RMZ_NAPOMENA")})
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(0.00003178914!, 30.10426!)
        Me.XrLabel31.Multiline = True
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 4, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(593.5555!, 23.0!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UsePadding = False
        Me.XrLabel31.Text = "XrLabel31"
        '
        'RMPrijenosniceReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageFooter, Me.PageHeader, Me.ReportFooter, Me.GroupFooter1})
        Me.DataMember = "Prijenosnice"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 45, 45)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
