<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMIzdatnicaLotovi
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldLotKol = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKol = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.fldSumStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumKol = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjestoIzdavanja = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaWWW = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaJIB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaPIB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaSud = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaZipGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaTel = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaEMail = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDOK = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblLotKol = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLot = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBR = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKol = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 40.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 40.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldLotKol, Me.XrLabel6, Me.fldKol, Me.fldDatum, Me.fldStanje, Me.XrLabel5, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        '
        'fldLotKol
        '
        Me.fldLotKol.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldLotKol.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldLotKol.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldLotKol.CanGrow = False
        Me.fldLotKol.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[LOTKOL]")})
        Me.fldLotKol.LocationFloat = New DevExpress.Utils.PointFloat(680.7449!, 0!)
        Me.fldLotKol.Multiline = True
        Me.fldLotKol.Name = "fldLotKol"
        Me.fldLotKol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldLotKol.SizeF = New System.Drawing.SizeF(66.08295!, 15.99998!)
        Me.fldLotKol.StylePriority.UseBorderDashStyle = False
        Me.fldLotKol.StylePriority.UseBorders = False
        Me.fldLotKol.StylePriority.UseTextAlignment = False
        Me.fldLotKol.Text = "fldLotKol"
        Me.fldLotKol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.fldLotKol.TextFormatString = "{0:n2}"
        '
        'XrLabel6
        '
        Me.XrLabel6.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[LOT]")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(519.8074!, 0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(82.81256!, 16.0!)
        Me.XrLabel6.StylePriority.UseBorderDashStyle = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UsePadding = False
        Me.XrLabel6.Text = "XrLabel2"
        '
        'fldKol
        '
        Me.fldKol.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldKol.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldKol.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldKol.CanGrow = False
        Me.fldKol.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[KOL]")})
        Me.fldKol.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldKol.LocationFloat = New DevExpress.Utils.PointFloat(391.0348!, 0!)
        Me.fldKol.Name = "fldKol"
        Me.fldKol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKol.SizeF = New System.Drawing.SizeF(64.58334!, 16.0!)
        Me.fldKol.StylePriority.UseBorderDashStyle = False
        Me.fldKol.StylePriority.UseBorders = False
        Me.fldKol.StylePriority.UseFont = False
        Me.fldKol.StylePriority.UseTextAlignment = False
        Me.fldKol.Text = "fldKol"
        Me.fldKol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldDatum
        '
        Me.fldDatum.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldDatum.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldDatum.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldDatum.CanGrow = False
        Me.fldDatum.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DATUM]")})
        Me.fldDatum.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldDatum.LocationFloat = New DevExpress.Utils.PointFloat(602.6199!, 0!)
        Me.fldDatum.Name = "fldDatum"
        Me.fldDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldDatum.SizeF = New System.Drawing.SizeF(78.125!, 16.0!)
        Me.fldDatum.StylePriority.UseBorderDashStyle = False
        Me.fldDatum.StylePriority.UseBorders = False
        Me.fldDatum.StylePriority.UseFont = False
        Me.fldDatum.StylePriority.UseTextAlignment = False
        Me.fldDatum.Text = "fldDatum"
        Me.fldDatum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.fldDatum.TextFormatString = "{0:dd.MM.yyyy.}"
        '
        'fldStanje
        '
        Me.fldStanje.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldStanje.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldStanje.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldStanje.CanGrow = False
        Me.fldStanje.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[STANJE]")})
        Me.fldStanje.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldStanje.LocationFloat = New DevExpress.Utils.PointFloat(455.6183!, 0!)
        Me.fldStanje.Name = "fldStanje"
        Me.fldStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldStanje.SizeF = New System.Drawing.SizeF(64.18903!, 16.0!)
        Me.fldStanje.StylePriority.UseBorderDashStyle = False
        Me.fldStanje.StylePriority.UseBorders = False
        Me.fldStanje.StylePriority.UseFont = False
        Me.fldStanje.StylePriority.UseTextAlignment = False
        Me.fldStanje.Text = "fldStanje"
        Me.fldStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.fldStanje.TextFormatString = "{0:n2}"
        '
        'XrLabel5
        '
        Me.XrLabel5.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[JM]")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(355.0348!, 0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(36.0!, 16.0!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[NAZIV]")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(125.6945!, 0!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(229.3403!, 16.0!)
        Me.XrLabel3.StylePriority.UseBorderDashStyle = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel2
        '
        Me.XrLabel2.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SIFRA]")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(35.41668!, 0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(90.27779!, 16.0!)
        Me.XrLabel2.StylePriority.UseBorderDashStyle = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel1
        '
        Me.XrLabel1.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RBR]")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 6, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(35.41667!, 16.0!)
        Me.XrLabel1.StylePriority.UseBorderDashStyle = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.fldSumStanje, Me.fldSumKol, Me.lblPotpis1, Me.lblPotpis2, Me.lblPotpis3, Me.XrLabel15})
        Me.ReportFooter.HeightF = 52.49997!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'fldSumStanje
        '
        Me.fldSumStanje.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldSumStanje.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([STANJE])")})
        Me.fldSumStanje.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.fldSumStanje.LocationFloat = New DevExpress.Utils.PointFloat(455.6182!, 0!)
        Me.fldSumStanje.Name = "fldSumStanje"
        Me.fldSumStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumStanje.SizeF = New System.Drawing.SizeF(64.18918!, 16.0!)
        Me.fldSumStanje.StylePriority.UseBorders = False
        Me.fldSumStanje.StylePriority.UseFont = False
        Me.fldSumStanje.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldSumStanje.Summary = XrSummary1
        Me.fldSumStanje.Text = "fldSumStanje"
        Me.fldSumStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldSumKol
        '
        Me.fldSumKol.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldSumKol.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([KOL])")})
        Me.fldSumKol.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.fldSumKol.LocationFloat = New DevExpress.Utils.PointFloat(376.3888!, 0!)
        Me.fldSumKol.Name = "fldSumKol"
        Me.fldSumKol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumKol.SizeF = New System.Drawing.SizeF(79.22934!, 16.0!)
        Me.fldSumKol.StylePriority.UseBorders = False
        Me.fldSumKol.StylePriority.UseFont = False
        Me.fldSumKol.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldSumKol.Summary = XrSummary2
        Me.fldSumKol.Text = "fldSumKol"
        Me.fldSumKol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPotpis1
        '
        Me.lblPotpis1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPotpis1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPotpis1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblPotpis1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 34.99997!)
        Me.lblPotpis1.Name = "lblPotpis1"
        Me.lblPotpis1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotpis1.SizeF = New System.Drawing.SizeF(199.953!, 17.5!)
        Me.lblPotpis1.StylePriority.UseBorderDashStyle = False
        Me.lblPotpis1.StylePriority.UseBorders = False
        Me.lblPotpis1.StylePriority.UseFont = False
        Me.lblPotpis1.StylePriority.UseTextAlignment = False
        Me.lblPotpis1.Text = "lblPotpis1"
        Me.lblPotpis1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPotpis2
        '
        Me.lblPotpis2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPotpis2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPotpis2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblPotpis2.LocationFloat = New DevExpress.Utils.PointFloat(276.0418!, 34.99997!)
        Me.lblPotpis2.Name = "lblPotpis2"
        Me.lblPotpis2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotpis2.SizeF = New System.Drawing.SizeF(199.9529!, 17.5!)
        Me.lblPotpis2.StylePriority.UseBorderDashStyle = False
        Me.lblPotpis2.StylePriority.UseBorders = False
        Me.lblPotpis2.StylePriority.UseFont = False
        Me.lblPotpis2.StylePriority.UseTextAlignment = False
        Me.lblPotpis2.Text = "lblPotpis2"
        Me.lblPotpis2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPotpis3
        '
        Me.lblPotpis3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPotpis3.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPotpis3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblPotpis3.LocationFloat = New DevExpress.Utils.PointFloat(546.8749!, 34.99997!)
        Me.lblPotpis3.Name = "lblPotpis3"
        Me.lblPotpis3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotpis3.SizeF = New System.Drawing.SizeF(200.125!, 17.5!)
        Me.lblPotpis3.StylePriority.UseBorderDashStyle = False
        Me.lblPotpis3.StylePriority.UseBorders = False
        Me.lblPotpis3.StylePriority.UseFont = False
        Me.lblPotpis3.StylePriority.UseTextAlignment = False
        Me.lblPotpis3.Text = "lblPotpis3"
        Me.lblPotpis3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel15.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[NAPOMENA]")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrLabel15.Multiline = True
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(376.3889!, 16.0!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "XrLabel15"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1, Me.XrLabel9, Me.lblMjestoIzdavanja, Me.XrLabel11, Me.lblFirmaWWW, Me.lblFirmaJIB, Me.lblFirmaPIB, Me.lblFirmaSud, Me.lblFirmaAdresa, Me.lblFirmaZipGrad, Me.lblFirmaTel, Me.lblFirmaEMail, Me.lblDOK, Me.lblFirmaNaziv})
        Me.ReportHeader.HeightF = 202.9167!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel9
        '
        Me.XrLabel9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DATDOK]")})
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(301.2141!, 162.0416!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(445.6138!, 20.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel9.TextFormatString = "{0:dd.MM.yyyy.}"
        '
        'lblMjestoIzdavanja
        '
        Me.lblMjestoIzdavanja.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OBRJED]")})
        Me.lblMjestoIzdavanja.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblMjestoIzdavanja.LocationFloat = New DevExpress.Utils.PointFloat(301.3864!, 182.0416!)
        Me.lblMjestoIzdavanja.Name = "lblMjestoIzdavanja"
        Me.lblMjestoIzdavanja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjestoIzdavanja.SizeF = New System.Drawing.SizeF(445.6137!, 20.0!)
        Me.lblMjestoIzdavanja.StylePriority.UseFont = False
        Me.lblMjestoIzdavanja.StylePriority.UseTextAlignment = False
        Me.lblMjestoIzdavanja.Text = "lblMjestoIzdavanja"
        Me.lblMjestoIzdavanja.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel11
        '
        Me.XrLabel11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DOK]")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(301.214!, 128.625!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(445.7859!, 33.41664!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblFirmaWWW
        '
        Me.lblFirmaWWW.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaWWW.LocationFloat = New DevExpress.Utils.PointFloat(531.5629!, 30.29167!)
        Me.lblFirmaWWW.Name = "lblFirmaWWW"
        Me.lblFirmaWWW.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaWWW.SizeF = New System.Drawing.SizeF(215.4372!, 16.75!)
        Me.lblFirmaWWW.StylePriority.UseFont = False
        Me.lblFirmaWWW.StylePriority.UseTextAlignment = False
        Me.lblFirmaWWW.Text = "lblFirmaWWW"
        Me.lblFirmaWWW.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFirmaJIB
        '
        Me.lblFirmaJIB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaJIB.LocationFloat = New DevExpress.Utils.PointFloat(531.5629!, 47.04167!)
        Me.lblFirmaJIB.Name = "lblFirmaJIB"
        Me.lblFirmaJIB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaJIB.SizeF = New System.Drawing.SizeF(215.4372!, 16.75!)
        Me.lblFirmaJIB.StylePriority.UseFont = False
        Me.lblFirmaJIB.StylePriority.UseTextAlignment = False
        Me.lblFirmaJIB.Text = "lblFirmaJIB"
        Me.lblFirmaJIB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFirmaPIB
        '
        Me.lblFirmaPIB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaPIB.LocationFloat = New DevExpress.Utils.PointFloat(531.5629!, 63.79166!)
        Me.lblFirmaPIB.Name = "lblFirmaPIB"
        Me.lblFirmaPIB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaPIB.SizeF = New System.Drawing.SizeF(215.2652!, 16.75!)
        Me.lblFirmaPIB.StylePriority.UseFont = False
        Me.lblFirmaPIB.StylePriority.UseTextAlignment = False
        Me.lblFirmaPIB.Text = "lblFirmaPIB"
        Me.lblFirmaPIB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFirmaSud
        '
        Me.lblFirmaSud.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaSud.LocationFloat = New DevExpress.Utils.PointFloat(232.1246!, 80.54164!)
        Me.lblFirmaSud.Name = "lblFirmaSud"
        Me.lblFirmaSud.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaSud.SizeF = New System.Drawing.SizeF(514.8755!, 16.74998!)
        Me.lblFirmaSud.StylePriority.UseFont = False
        Me.lblFirmaSud.StylePriority.UseTextAlignment = False
        Me.lblFirmaSud.Text = "lblFirmaSud"
        Me.lblFirmaSud.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFirmaAdresa
        '
        Me.lblFirmaAdresa.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaAdresa.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 30.29167!)
        Me.lblFirmaAdresa.Name = "lblFirmaAdresa"
        Me.lblFirmaAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaAdresa.SizeF = New System.Drawing.SizeF(219.4525!, 16.75!)
        Me.lblFirmaAdresa.StylePriority.UseFont = False
        Me.lblFirmaAdresa.Text = "lblFirmaAdresa"
        '
        'lblFirmaZipGrad
        '
        Me.lblFirmaZipGrad.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaZipGrad.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-05!, 47.04167!)
        Me.lblFirmaZipGrad.Name = "lblFirmaZipGrad"
        Me.lblFirmaZipGrad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaZipGrad.SizeF = New System.Drawing.SizeF(219.4525!, 16.75!)
        Me.lblFirmaZipGrad.StylePriority.UseFont = False
        Me.lblFirmaZipGrad.Text = "lblFirmaZipGrad"
        '
        'lblFirmaTel
        '
        Me.lblFirmaTel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaTel.LocationFloat = New DevExpress.Utils.PointFloat(0!, 63.79167!)
        Me.lblFirmaTel.Name = "lblFirmaTel"
        Me.lblFirmaTel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaTel.SizeF = New System.Drawing.SizeF(219.4525!, 16.74999!)
        Me.lblFirmaTel.StylePriority.UseFont = False
        Me.lblFirmaTel.Text = "lblFirmaTel"
        '
        'lblFirmaEMail
        '
        Me.lblFirmaEMail.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaEMail.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-05!, 80.54164!)
        Me.lblFirmaEMail.Name = "lblFirmaEMail"
        Me.lblFirmaEMail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaEMail.SizeF = New System.Drawing.SizeF(219.4525!, 16.75!)
        Me.lblFirmaEMail.StylePriority.UseFont = False
        Me.lblFirmaEMail.StylePriority.UseTextAlignment = False
        Me.lblFirmaEMail.Text = "lblFirmaEMail"
        Me.lblFirmaEMail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblDOK
        '
        Me.lblDOK.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblDOK.LocationFloat = New DevExpress.Utils.PointFloat(301.214!, 97.29163!)
        Me.lblDOK.Name = "lblDOK"
        Me.lblDOK.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDOK.SizeF = New System.Drawing.SizeF(445.786!, 31.33334!)
        Me.lblDOK.StylePriority.UseFont = False
        Me.lblDOK.StylePriority.UseTextAlignment = False
        Me.lblDOK.Text = "lblDOK"
        Me.lblDOK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblFirmaNaziv
        '
        Me.lblFirmaNaziv.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblFirmaNaziv.LocationFloat = New DevExpress.Utils.PointFloat(9.863719E-05!, 0!)
        Me.lblFirmaNaziv.Name = "lblFirmaNaziv"
        Me.lblFirmaNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaNaziv.SizeF = New System.Drawing.SizeF(746.9999!, 30.29167!)
        Me.lblFirmaNaziv.StylePriority.UseFont = False
        Me.lblFirmaNaziv.StylePriority.UseTextAlignment = False
        Me.lblFirmaNaziv.Text = "lblFirmaNaziv"
        Me.lblFirmaNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblLotKol, Me.lblLot, Me.lblRBR, Me.lblSifra, Me.lblNaziv, Me.lblJM, Me.lblKol, Me.lblDatum, Me.lblStanje})
        Me.PageHeader.HeightF = 36.875!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblLotKol
        '
        Me.lblLotKol.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblLotKol.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblLotKol.LocationFloat = New DevExpress.Utils.PointFloat(680.7449!, 0!)
        Me.lblLotKol.Name = "lblLotKol"
        Me.lblLotKol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblLotKol.SizeF = New System.Drawing.SizeF(66.25519!, 36.875!)
        Me.lblLotKol.StylePriority.UseBorders = False
        Me.lblLotKol.StylePriority.UseFont = False
        Me.lblLotKol.StylePriority.UseTextAlignment = False
        Me.lblLotKol.Text = "lblLotKol"
        Me.lblLotKol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblLot
        '
        Me.lblLot.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblLot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblLot.LocationFloat = New DevExpress.Utils.PointFloat(519.8074!, 0!)
        Me.lblLot.Name = "lblLot"
        Me.lblLot.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblLot.SizeF = New System.Drawing.SizeF(82.8125!, 36.875!)
        Me.lblLot.StylePriority.UseBorders = False
        Me.lblLot.StylePriority.UseFont = False
        Me.lblLot.StylePriority.UseTextAlignment = False
        Me.lblLot.Text = "lblLot"
        Me.lblLot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRBR
        '
        Me.lblRBR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRBR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRBR.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-05!, 0!)
        Me.lblRBR.Name = "lblRBR"
        Me.lblRBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBR.SizeF = New System.Drawing.SizeF(35.41658!, 36.875!)
        Me.lblRBR.StylePriority.UseBorders = False
        Me.lblRBR.StylePriority.UseFont = False
        Me.lblRBR.StylePriority.UseTextAlignment = False
        Me.lblRBR.Text = "lblRBR"
        Me.lblRBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSifra
        '
        Me.lblSifra.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(35.41668!, 0!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(90.2778!, 36.875!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(125.6945!, 0!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(229.3403!, 36.875!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJM
        '
        Me.lblJM.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJM.LocationFloat = New DevExpress.Utils.PointFloat(355.0348!, 0!)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJM.SizeF = New System.Drawing.SizeF(36.0!, 36.875!)
        Me.lblJM.StylePriority.UseBorders = False
        Me.lblJM.StylePriority.UseFont = False
        Me.lblJM.StylePriority.UseTextAlignment = False
        Me.lblJM.Text = "lblJM"
        Me.lblJM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKol
        '
        Me.lblKol.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKol.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKol.LocationFloat = New DevExpress.Utils.PointFloat(391.0348!, 0!)
        Me.lblKol.Name = "lblKol"
        Me.lblKol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKol.SizeF = New System.Drawing.SizeF(64.58334!, 36.875!)
        Me.lblKol.StylePriority.UseBorders = False
        Me.lblKol.StylePriority.UseFont = False
        Me.lblKol.StylePriority.UseTextAlignment = False
        Me.lblKol.Text = "lblKol"
        Me.lblKol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDatum
        '
        Me.lblDatum.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDatum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDatum.LocationFloat = New DevExpress.Utils.PointFloat(602.6199!, 0!)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatum.SizeF = New System.Drawing.SizeF(78.125!, 36.875!)
        Me.lblDatum.StylePriority.UseBorders = False
        Me.lblDatum.StylePriority.UseFont = False
        Me.lblDatum.StylePriority.UseTextAlignment = False
        Me.lblDatum.Text = "lblDatum"
        Me.lblDatum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStanje
        '
        Me.lblStanje.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblStanje.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblStanje.LocationFloat = New DevExpress.Utils.PointFloat(455.6182!, 0!)
        Me.lblStanje.Name = "lblStanje"
        Me.lblStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStanje.SizeF = New System.Drawing.SizeF(64.18921!, 36.875!)
        Me.lblStanje.StylePriority.UseBorders = False
        Me.lblStanje.StylePriority.UseFont = False
        Me.lblStanje.StylePriority.UseTextAlignment = False
        Me.lblStanje.Text = "lblStanje"
        Me.lblStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtCopyRight, Me.XrPageInfo1, Me.txtUser})
        Me.PageFooter.HeightF = 17.29163!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(313.5416!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(313.5416!, 0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(115.625!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(429.1666!, 0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(317.8334!, 17.29157!)
        Me.txtUser.StylePriority.UseBorders = False
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-05!, 97.29165!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(301.2139!, 95.62507!)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(4.000004!, 13.54167!)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(294.0!, 17.79167!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([LOTKOL])")})
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(519.8074!, 0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(227.0204!, 15.99998!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel7.Summary = XrSummary3
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'RMIzdatnicaLotovi
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.Detail, Me.ReportFooter, Me.ReportHeader, Me.PageHeader, Me.PageFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.RmIzvjestaji1})
        Me.DataMember = "IzdatnicaDT"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "20.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblFirmaNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKol As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldKol As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLot As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotpis1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotpis2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotpis3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumKol As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDOK As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaZipGrad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaTel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaEMail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaWWW As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaJIB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaPIB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaSud As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjestoIzdavanja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldLotKol As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLotKol As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
End Class
