<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMIzdatnica
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKol = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKatBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjestoIzdavanja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDOK = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaEMail = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaTel = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaZipGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaPIB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaSud = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaWWW = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaJIB = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKol = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKatBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBR = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.fldSumStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumKol = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis3 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldStanje, Me.fldDatum, Me.fldKol, Me.XrLabel5, Me.fldKatBr, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldStanje
        '
        Me.fldStanje.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldStanje.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldStanje.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.fldStanje.CanGrow = False
        Me.fldStanje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.STANJE")})
        Me.fldStanje.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.fldStanje.LocationFloat = New DevExpress.Utils.PointFloat(665.9722!, 0!)
        Me.fldStanje.Name = "fldStanje"
        Me.fldStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldStanje.SizeF = New System.Drawing.SizeF(80.85565!, 16.0!)
        Me.fldStanje.StylePriority.UseBorderDashStyle = False
        Me.fldStanje.StylePriority.UseBorders = False
        Me.fldStanje.StylePriority.UseFont = False
        Me.fldStanje.StylePriority.UseTextAlignment = False
        Me.fldStanje.Text = "fldStanje"
        Me.fldStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldDatum
        '
        Me.fldDatum.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldDatum.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldDatum.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldDatum.CanGrow = False
        Me.fldDatum.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.DATUM", "{0:dd.MM.yyyy.}")})
        Me.fldDatum.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.fldDatum.LocationFloat = New DevExpress.Utils.PointFloat(587.8472!, 0!)
        Me.fldDatum.Name = "fldDatum"
        Me.fldDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldDatum.SizeF = New System.Drawing.SizeF(78.125!, 16.0!)
        Me.fldDatum.StylePriority.UseBorderDashStyle = False
        Me.fldDatum.StylePriority.UseBorders = False
        Me.fldDatum.StylePriority.UseFont = False
        Me.fldDatum.StylePriority.UseTextAlignment = False
        Me.fldDatum.Text = "fldDatum"
        Me.fldDatum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldKol
        '
        Me.fldKol.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldKol.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldKol.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldKol.CanGrow = False
        Me.fldKol.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.KOL")})
        Me.fldKol.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.fldKol.LocationFloat = New DevExpress.Utils.PointFloat(512.8472!, 0!)
        Me.fldKol.Name = "fldKol"
        Me.fldKol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKol.SizeF = New System.Drawing.SizeF(75.0!, 16.0!)
        Me.fldKol.StylePriority.UseBorderDashStyle = False
        Me.fldKol.StylePriority.UseBorders = False
        Me.fldKol.StylePriority.UseFont = False
        Me.fldKol.StylePriority.UseTextAlignment = False
        Me.fldKol.Text = "fldKol"
        Me.fldKol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel5
        '
        Me.XrLabel5.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.JM")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(473.2639!, 0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(39.58328!, 16.0!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'fldKatBr
        '
        Me.fldKatBr.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.fldKatBr.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldKatBr.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldKatBr.CanGrow = False
        Me.fldKatBr.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.KATBR")})
        Me.fldKatBr.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.fldKatBr.LocationFloat = New DevExpress.Utils.PointFloat(365.9722!, 0!)
        Me.fldKatBr.Name = "fldKatBr"
        Me.fldKatBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKatBr.SizeF = New System.Drawing.SizeF(107.2917!, 16.0!)
        Me.fldKatBr.StylePriority.UseBorderDashStyle = False
        Me.fldKatBr.StylePriority.UseBorders = False
        Me.fldKatBr.StylePriority.UseFont = False
        Me.fldKatBr.Text = "fldKatBr"
        '
        'XrLabel3
        '
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.NAZIV")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(136.6319!, 0!)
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
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.SIFRA")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(35.41667!, 0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(101.2152!, 16.0!)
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
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.RBR")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(35.41667!, 16.0!)
        Me.XrLabel1.StylePriority.UseBorderDashStyle = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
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
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel16, Me.XrLabel14, Me.XrPanel1, Me.XrLabel9, Me.lblMjestoIzdavanja, Me.lblDOK, Me.XrLabel11, Me.lblFirmaNaziv, Me.lblFirmaEMail, Me.lblFirmaTel, Me.lblFirmaZipGrad, Me.lblFirmaAdresa, Me.lblFirmaPIB, Me.lblFirmaSud, Me.lblFirmaWWW, Me.lblFirmaJIB})
        Me.ReportHeader.HeightF = 244.0207!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel16
        '
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.NACINPLACANJA")})
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(301.214!, 224.0207!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(445.786!, 20.0!)
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "XrLabel16"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel14
        '
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.ISPORUKA")})
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(301.2141!, 204.0207!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(445.6137!, 20.0!)
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "XrLabel14"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel18, Me.XrLabel4, Me.XrLabel6, Me.XrLabel8, Me.XrLabel10, Me.XrLabel12, Me.XrLabel13})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 98.64584!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(301.0417!, 120.0!)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.PARTNER_ULICA")})
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(3.333807!, 30.79168!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(294.9989!, 16.79158!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.Text = "XrLabel18"
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.PARTNER_SIFRA")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(245.0!, 2.000015!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(53.74982!, 11.0!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel9"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.PARTNER_NAZIV")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(3.333776!, 13.00001!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(295.4161!, 17.79167!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "XrLabel6"
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.PARTNER_ZIP")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(3.333773!, 47.58326!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(294.9989!, 17.79167!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "XrLabel8"
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.PARTNER_TEL")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(2.916735!, 83.16656!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(295.416!, 17.79167!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "XrLabel10"
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.PARTNER_JMB")})
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(2.916735!, 65.37488!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(295.416!, 17.79166!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "XrLabel12"
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.PARTNER_DRZAVA")})
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(3.333807!, 100.9582!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(295.416!, 16.75001!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "XrLabel13"
        '
        'XrLabel9
        '
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.DATDOK", "{0:dd.MM.yyyy.}")})
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(301.2141!, 164.0207!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(445.6138!, 20.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblMjestoIzdavanja
        '
        Me.lblMjestoIzdavanja.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.OBRJED")})
        Me.lblMjestoIzdavanja.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblMjestoIzdavanja.LocationFloat = New DevExpress.Utils.PointFloat(301.2141!, 184.0207!)
        Me.lblMjestoIzdavanja.Name = "lblMjestoIzdavanja"
        Me.lblMjestoIzdavanja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjestoIzdavanja.SizeF = New System.Drawing.SizeF(445.6137!, 20.0!)
        Me.lblMjestoIzdavanja.StylePriority.UseFont = False
        Me.lblMjestoIzdavanja.StylePriority.UseTextAlignment = False
        Me.lblMjestoIzdavanja.Text = "lblMjestoIzdavanja"
        Me.lblMjestoIzdavanja.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDOK
        '
        Me.lblDOK.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblDOK.LocationFloat = New DevExpress.Utils.PointFloat(301.214!, 98.64583!)
        Me.lblDOK.Name = "lblDOK"
        Me.lblDOK.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDOK.SizeF = New System.Drawing.SizeF(445.786!, 31.33334!)
        Me.lblDOK.StylePriority.UseFont = False
        Me.lblDOK.StylePriority.UseTextAlignment = False
        Me.lblDOK.Text = "lblDOK"
        Me.lblDOK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel11
        '
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.DOK")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(301.2141!, 129.9792!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(445.7859!, 33.41664!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblFirmaNaziv
        '
        Me.lblFirmaNaziv.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblFirmaNaziv.LocationFloat = New DevExpress.Utils.PointFloat(9.863719E-05!, 1.354149!)
        Me.lblFirmaNaziv.Name = "lblFirmaNaziv"
        Me.lblFirmaNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaNaziv.SizeF = New System.Drawing.SizeF(746.9999!, 30.29167!)
        Me.lblFirmaNaziv.StylePriority.UseFont = False
        Me.lblFirmaNaziv.StylePriority.UseTextAlignment = False
        Me.lblFirmaNaziv.Text = "lblFirmaNaziv"
        Me.lblFirmaNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblFirmaEMail
        '
        Me.lblFirmaEMail.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaEMail.LocationFloat = New DevExpress.Utils.PointFloat(3.051758E-05!, 81.89585!)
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
        Me.lblFirmaTel.LocationFloat = New DevExpress.Utils.PointFloat(3.051758E-05!, 65.14586!)
        Me.lblFirmaTel.Name = "lblFirmaTel"
        Me.lblFirmaTel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaTel.SizeF = New System.Drawing.SizeF(219.4525!, 16.74999!)
        Me.lblFirmaTel.StylePriority.UseFont = False
        Me.lblFirmaTel.Text = "lblFirmaTel"
        '
        'lblFirmaZipGrad
        '
        Me.lblFirmaZipGrad.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaZipGrad.LocationFloat = New DevExpress.Utils.PointFloat(3.051758E-05!, 48.39586!)
        Me.lblFirmaZipGrad.Name = "lblFirmaZipGrad"
        Me.lblFirmaZipGrad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaZipGrad.SizeF = New System.Drawing.SizeF(219.4525!, 16.75!)
        Me.lblFirmaZipGrad.StylePriority.UseFont = False
        Me.lblFirmaZipGrad.Text = "lblFirmaZipGrad"
        '
        'lblFirmaAdresa
        '
        Me.lblFirmaAdresa.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaAdresa.LocationFloat = New DevExpress.Utils.PointFloat(3.051758E-05!, 31.64582!)
        Me.lblFirmaAdresa.Name = "lblFirmaAdresa"
        Me.lblFirmaAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaAdresa.SizeF = New System.Drawing.SizeF(219.4525!, 16.75!)
        Me.lblFirmaAdresa.StylePriority.UseFont = False
        Me.lblFirmaAdresa.Text = "lblFirmaAdresa"
        '
        'lblFirmaPIB
        '
        Me.lblFirmaPIB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaPIB.LocationFloat = New DevExpress.Utils.PointFloat(531.5627!, 65.14582!)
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
        Me.lblFirmaSud.LocationFloat = New DevExpress.Utils.PointFloat(231.9525!, 81.89586!)
        Me.lblFirmaSud.Name = "lblFirmaSud"
        Me.lblFirmaSud.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaSud.SizeF = New System.Drawing.SizeF(514.8755!, 16.74998!)
        Me.lblFirmaSud.StylePriority.UseFont = False
        Me.lblFirmaSud.StylePriority.UseTextAlignment = False
        Me.lblFirmaSud.Text = "lblFirmaSud"
        Me.lblFirmaSud.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFirmaWWW
        '
        Me.lblFirmaWWW.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaWWW.LocationFloat = New DevExpress.Utils.PointFloat(531.5627!, 31.64583!)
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
        Me.lblFirmaJIB.LocationFloat = New DevExpress.Utils.PointFloat(531.5627!, 48.39585!)
        Me.lblFirmaJIB.Name = "lblFirmaJIB"
        Me.lblFirmaJIB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaJIB.SizeF = New System.Drawing.SizeF(215.4372!, 16.75!)
        Me.lblFirmaJIB.StylePriority.UseFont = False
        Me.lblFirmaJIB.StylePriority.UseTextAlignment = False
        Me.lblFirmaJIB.Text = "lblFirmaJIB"
        Me.lblFirmaJIB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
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
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(313.5416!, 0.0!)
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
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(429.1666!, 0.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(317.8334!, 17.29157!)
        Me.txtUser.StylePriority.UseBorders = False
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblStanje, Me.lblDatum, Me.lblKol, Me.lblJM, Me.lblKatBr, Me.lblNaziv, Me.lblSifra, Me.lblRBR})
        Me.PageHeader.HeightF = 36.875!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblStanje
        '
        Me.lblStanje.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblStanje.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblStanje.LocationFloat = New DevExpress.Utils.PointFloat(665.9722!, 0!)
        Me.lblStanje.Name = "lblStanje"
        Me.lblStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStanje.SizeF = New System.Drawing.SizeF(80.8559!, 36.875!)
        Me.lblStanje.StylePriority.UseBorders = False
        Me.lblStanje.StylePriority.UseFont = False
        Me.lblStanje.StylePriority.UseTextAlignment = False
        Me.lblStanje.Text = "lblStanje"
        Me.lblStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDatum
        '
        Me.lblDatum.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDatum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDatum.LocationFloat = New DevExpress.Utils.PointFloat(587.8472!, 0!)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatum.SizeF = New System.Drawing.SizeF(78.125!, 36.875!)
        Me.lblDatum.StylePriority.UseBorders = False
        Me.lblDatum.StylePriority.UseFont = False
        Me.lblDatum.StylePriority.UseTextAlignment = False
        Me.lblDatum.Text = "lblDatum"
        Me.lblDatum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKol
        '
        Me.lblKol.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKol.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKol.LocationFloat = New DevExpress.Utils.PointFloat(512.8472!, 0!)
        Me.lblKol.Name = "lblKol"
        Me.lblKol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKol.SizeF = New System.Drawing.SizeF(75.0!, 36.875!)
        Me.lblKol.StylePriority.UseBorders = False
        Me.lblKol.StylePriority.UseFont = False
        Me.lblKol.StylePriority.UseTextAlignment = False
        Me.lblKol.Text = "lblKol"
        Me.lblKol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJM
        '
        Me.lblJM.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJM.LocationFloat = New DevExpress.Utils.PointFloat(473.2639!, 0!)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJM.SizeF = New System.Drawing.SizeF(39.58328!, 36.875!)
        Me.lblJM.StylePriority.UseBorders = False
        Me.lblJM.StylePriority.UseFont = False
        Me.lblJM.StylePriority.UseTextAlignment = False
        Me.lblJM.Text = "lblJM"
        Me.lblJM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKatBr
        '
        Me.lblKatBr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKatBr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKatBr.LocationFloat = New DevExpress.Utils.PointFloat(365.9722!, 0!)
        Me.lblKatBr.Name = "lblKatBr"
        Me.lblKatBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKatBr.SizeF = New System.Drawing.SizeF(107.2917!, 36.875!)
        Me.lblKatBr.StylePriority.UseBorders = False
        Me.lblKatBr.StylePriority.UseFont = False
        Me.lblKatBr.StylePriority.UseTextAlignment = False
        Me.lblKatBr.Text = "lblKatBr"
        Me.lblKatBr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(136.6319!, 0!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(229.3403!, 36.875!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSifra
        '
        Me.lblSifra.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(35.41667!, 0!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(101.2153!, 36.875!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldSumStanje, Me.XrLabel15, Me.fldSumKol, Me.lblPotpis1, Me.lblPotpis2, Me.lblPotpis3})
        Me.ReportFooter.HeightF = 52.49997!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'fldSumStanje
        '
        Me.fldSumStanje.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldSumStanje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.STANJE")})
        Me.fldSumStanje.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.fldSumStanje.LocationFloat = New DevExpress.Utils.PointFloat(587.8472!, 0!)
        Me.fldSumStanje.Name = "fldSumStanje"
        Me.fldSumStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumStanje.SizeF = New System.Drawing.SizeF(159.1528!, 16.0!)
        Me.fldSumStanje.StylePriority.UseBorders = False
        Me.fldSumStanje.StylePriority.UseFont = False
        Me.fldSumStanje.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldSumStanje.Summary = XrSummary1
        Me.fldSumStanje.Text = "fldSumStanje"
        Me.fldSumStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.NAPOMENA")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrLabel15.Multiline = True
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(473.2639!, 16.0!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "XrLabel15"
        '
        'fldSumKol
        '
        Me.fldSumKol.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldSumKol.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "IzdatnicaDT.KOL")})
        Me.fldSumKol.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.fldSumKol.LocationFloat = New DevExpress.Utils.PointFloat(473.2639!, 0!)
        Me.fldSumKol.Name = "fldSumKol"
        Me.fldSumKol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumKol.SizeF = New System.Drawing.SizeF(114.5834!, 16.0!)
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
        'RMIzdatnica
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageFooter, Me.PageHeader, Me.ReportFooter})
        Me.DataMember = "IzdatnicaDT"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaEMail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaTel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaZipGrad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaPIB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaSud As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaWWW As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaJIB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDOK As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents fldDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldKol As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldKatBr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjestoIzdavanja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblJM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKatBr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKol As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblPotpis1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotpis2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotpis3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumKol As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumStanje As DevExpress.XtraReports.UI.XRLabel
End Class
