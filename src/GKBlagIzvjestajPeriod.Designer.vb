<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKBlagIzvjestajPeriod
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtValuta = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPeriod = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSubTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.Izvjestaji1 = New LineWin.Izvjestaji()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblIzdatak = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrimitak = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOpis = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNalog = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBR = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblRekapitulacija = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrimitak2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIzdatak2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSaldo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrethodni = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPrethodniPrimitak = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPrethodniIzdatak = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPrethodniSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPromet = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPrometPrimitak = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPrometIzdatak = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPrometSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupno = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUkupnoPrimitak = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUkupnoIzdatak = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUkupnoSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBlagajnik = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKontrolisao = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtObrJed = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.Izvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.Detail.HeightF = 18.83334!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(742.063!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(4.0!, 18.83334!)
        Me.XrLabel8.StylePriority.UseBorders = False
        '
        'XrLabel7
        '
        Me.XrLabel7.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(4.0!, 18.83334!)
        Me.XrLabel7.StylePriority.UseBorders = False
        '
        'XrLabel6
        '
        Me.XrLabel6.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BlagIzvjestajDT.IZDATAK", "{0:n2}")})
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(625.125!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(116.938!, 18.83334!)
        Me.XrLabel6.StylePriority.UseBorderDashStyle = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel5
        '
        Me.XrLabel5.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BlagIzvjestajDT.PRIMITAK", "{0:n2}")})
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(505.2083!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 4, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(119.9167!, 18.83334!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UsePadding = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BlagIzvjestajDT.OPIS")})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(264.5833!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(240.625!, 18.83334!)
        Me.XrLabel4.StylePriority.UseBorderDashStyle = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BlagIzvjestajDT.DATUM", "{0:dd.MM.yyyy}")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(164.5833!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(100.0!, 18.83334!)
        Me.XrLabel3.StylePriority.UseBorderDashStyle = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BlagIzvjestajDT.NALOG")})
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(53.125!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(111.4583!, 18.83334!)
        Me.XrLabel2.StylePriority.UseBorderDashStyle = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.XrLabel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BlagIzvjestajDT.RBR")})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(4.000007!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(49.125!, 18.83334!)
        Me.XrLabel1.StylePriority.UseBorderDashStyle = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtObrJed, Me.txtValuta, Me.txtPeriod, Me.txtSubTitle, Me.txtTitle, Me.txtMojaFirma})
        Me.ReportHeader.HeightF = 106.25!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtValuta
        '
        Me.txtValuta.CanGrow = False
        Me.txtValuta.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtValuta.LocationFloat = New DevExpress.Utils.PointFloat(665.625!, 83.95802!)
        Me.txtValuta.Name = "txtValuta"
        Me.txtValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtValuta.SizeF = New System.Drawing.SizeF(80.43799!, 17.71654!)
        Me.txtValuta.StylePriority.UseFont = False
        Me.txtValuta.StylePriority.UseTextAlignment = False
        Me.txtValuta.Text = "txtValuta"
        Me.txtValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtValuta.WordWrap = False
        '
        'txtPeriod
        '
        Me.txtPeriod.CanGrow = False
        Me.txtPeriod.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtPeriod.LocationFloat = New DevExpress.Utils.PointFloat(205.2083!, 83.95802!)
        Me.txtPeriod.Name = "txtPeriod"
        Me.txtPeriod.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtPeriod.SizeF = New System.Drawing.SizeF(285.4167!, 17.71655!)
        Me.txtPeriod.StylePriority.UseFont = False
        Me.txtPeriod.StylePriority.UseTextAlignment = False
        Me.txtPeriod.Text = "txtPeriod"
        Me.txtPeriod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.txtPeriod.WordWrap = False
        '
        'txtSubTitle
        '
        Me.txtSubTitle.CanGrow = False
        Me.txtSubTitle.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtSubTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 66.24149!)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle.SizeF = New System.Drawing.SizeF(746.063!, 17.71653!)
        Me.txtSubTitle.StylePriority.UseFont = False
        Me.txtSubTitle.StylePriority.UseTextAlignment = False
        Me.txtSubTitle.Text = "txtSubTitle"
        Me.txtSubTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.txtSubTitle.WordWrap = False
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 37.5!)
        Me.txtTitle.Multiline = True
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(746.063!, 28.74149!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
            Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(746.063!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'Izvjestaji1
        '
        Me.Izvjestaji1.DataSetName = "Izvjestaji"
        Me.Izvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblIzdatak, Me.lblPrimitak, Me.lblOpis, Me.lblDatum, Me.lblNalog, Me.lblRBR})
        Me.PageHeader.HeightF = 49.04168!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblIzdatak
        '
        Me.lblIzdatak.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblIzdatak.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIzdatak.LocationFloat = New DevExpress.Utils.PointFloat(625.125!, 0.0!)
        Me.lblIzdatak.Name = "lblIzdatak"
        Me.lblIzdatak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIzdatak.SizeF = New System.Drawing.SizeF(120.938!, 49.04168!)
        Me.lblIzdatak.StylePriority.UseBorders = False
        Me.lblIzdatak.StylePriority.UseFont = False
        Me.lblIzdatak.StylePriority.UseTextAlignment = False
        Me.lblIzdatak.Text = "lblIzdatak"
        Me.lblIzdatak.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPrimitak
        '
        Me.lblPrimitak.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPrimitak.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPrimitak.LocationFloat = New DevExpress.Utils.PointFloat(505.2083!, 0.0!)
        Me.lblPrimitak.Name = "lblPrimitak"
        Me.lblPrimitak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrimitak.SizeF = New System.Drawing.SizeF(119.9167!, 49.04167!)
        Me.lblPrimitak.StylePriority.UseBorders = False
        Me.lblPrimitak.StylePriority.UseFont = False
        Me.lblPrimitak.StylePriority.UseTextAlignment = False
        Me.lblPrimitak.Text = "lblPrimitak"
        Me.lblPrimitak.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblOpis
        '
        Me.lblOpis.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblOpis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOpis.LocationFloat = New DevExpress.Utils.PointFloat(264.5834!, 0.0!)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOpis.SizeF = New System.Drawing.SizeF(240.6249!, 49.04167!)
        Me.lblOpis.StylePriority.UseBorders = False
        Me.lblOpis.StylePriority.UseFont = False
        Me.lblOpis.StylePriority.UseTextAlignment = False
        Me.lblOpis.Text = "lblOpis"
        Me.lblOpis.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDatum
        '
        Me.lblDatum.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDatum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDatum.LocationFloat = New DevExpress.Utils.PointFloat(164.5833!, 0.0!)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatum.SizeF = New System.Drawing.SizeF(100.0!, 49.04167!)
        Me.lblDatum.StylePriority.UseBorders = False
        Me.lblDatum.StylePriority.UseFont = False
        Me.lblDatum.StylePriority.UseTextAlignment = False
        Me.lblDatum.Text = "lblDatum"
        Me.lblDatum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNalog
        '
        Me.lblNalog.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNalog.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNalog.LocationFloat = New DevExpress.Utils.PointFloat(53.125!, 0.0!)
        Me.lblNalog.Name = "lblNalog"
        Me.lblNalog.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNalog.SizeF = New System.Drawing.SizeF(111.4583!, 49.04167!)
        Me.lblNalog.StylePriority.UseBorders = False
        Me.lblNalog.StylePriority.UseFont = False
        Me.lblNalog.StylePriority.UseTextAlignment = False
        Me.lblNalog.Text = "lblNalog"
        Me.lblNalog.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRBR
        '
        Me.lblRBR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRBR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRBR.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblRBR.Name = "lblRBR"
        Me.lblRBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBR.SizeF = New System.Drawing.SizeF(53.125!, 49.04167!)
        Me.lblRBR.StylePriority.UseBorders = False
        Me.lblRBR.StylePriority.UseFont = False
        Me.lblRBR.StylePriority.UseTextAlignment = False
        Me.lblRBR.Text = "lblRBR"
        Me.lblRBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1, Me.lblBlagajnik, Me.lblKontrolisao})
        Me.ReportFooter.HeightF = 130.625!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRekapitulacija, Me.lblPrimitak2, Me.lblIzdatak2, Me.lblSaldo2, Me.lblPrethodni, Me.fldPrethodniPrimitak, Me.fldPrethodniIzdatak, Me.fldPrethodniSaldo, Me.lblPromet, Me.fldPrometPrimitak, Me.fldPrometIzdatak, Me.fldPrometSaldo, Me.lblUkupno, Me.fldUkupnoPrimitak, Me.fldUkupnoIzdatak, Me.fldUkupnoSaldo})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(746.063!, 80.0!)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'lblRekapitulacija
        '
        Me.lblRekapitulacija.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblRekapitulacija.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblRekapitulacija.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRekapitulacija.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 2.0!)
        Me.lblRekapitulacija.Name = "lblRekapitulacija"
        Me.lblRekapitulacija.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRekapitulacija.SizeF = New System.Drawing.SizeF(385.2917!, 18.83334!)
        Me.lblRekapitulacija.StylePriority.UseBorderDashStyle = False
        Me.lblRekapitulacija.StylePriority.UseBorders = False
        Me.lblRekapitulacija.StylePriority.UseFont = False
        Me.lblRekapitulacija.StylePriority.UseTextAlignment = False
        Me.lblRekapitulacija.Text = "lblRekapitulacija"
        Me.lblRekapitulacija.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPrimitak2
        '
        Me.lblPrimitak2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblPrimitak2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPrimitak2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPrimitak2.LocationFloat = New DevExpress.Utils.PointFloat(387.2917!, 2.000014!)
        Me.lblPrimitak2.Name = "lblPrimitak2"
        Me.lblPrimitak2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrimitak2.SizeF = New System.Drawing.SizeF(117.9167!, 18.83334!)
        Me.lblPrimitak2.StylePriority.UseBorderDashStyle = False
        Me.lblPrimitak2.StylePriority.UseBorders = False
        Me.lblPrimitak2.StylePriority.UseFont = False
        Me.lblPrimitak2.StylePriority.UseTextAlignment = False
        Me.lblPrimitak2.Text = "lblPrimitak2"
        Me.lblPrimitak2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblIzdatak2
        '
        Me.lblIzdatak2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblIzdatak2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblIzdatak2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIzdatak2.LocationFloat = New DevExpress.Utils.PointFloat(505.2083!, 2.000014!)
        Me.lblIzdatak2.Name = "lblIzdatak2"
        Me.lblIzdatak2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIzdatak2.SizeF = New System.Drawing.SizeF(119.9166!, 18.83334!)
        Me.lblIzdatak2.StylePriority.UseBorderDashStyle = False
        Me.lblIzdatak2.StylePriority.UseBorders = False
        Me.lblIzdatak2.StylePriority.UseFont = False
        Me.lblIzdatak2.StylePriority.UseTextAlignment = False
        Me.lblIzdatak2.Text = "lblIzdatak2"
        Me.lblIzdatak2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSaldo2
        '
        Me.lblSaldo2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblSaldo2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSaldo2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo2.LocationFloat = New DevExpress.Utils.PointFloat(625.125!, 1.999982!)
        Me.lblSaldo2.Name = "lblSaldo2"
        Me.lblSaldo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSaldo2.SizeF = New System.Drawing.SizeF(119.0!, 18.83335!)
        Me.lblSaldo2.StylePriority.UseBorderDashStyle = False
        Me.lblSaldo2.StylePriority.UseBorders = False
        Me.lblSaldo2.StylePriority.UseFont = False
        Me.lblSaldo2.StylePriority.UseTextAlignment = False
        Me.lblSaldo2.Text = "lblSaldo2"
        Me.lblSaldo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPrethodni
        '
        Me.lblPrethodni.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPrethodni.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPrethodni.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPrethodni.LocationFloat = New DevExpress.Utils.PointFloat(2.000014!, 20.83336!)
        Me.lblPrethodni.Name = "lblPrethodni"
        Me.lblPrethodni.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrethodni.SizeF = New System.Drawing.SizeF(385.2917!, 18.83334!)
        Me.lblPrethodni.StylePriority.UseBorderDashStyle = False
        Me.lblPrethodni.StylePriority.UseBorders = False
        Me.lblPrethodni.StylePriority.UseFont = False
        Me.lblPrethodni.StylePriority.UseTextAlignment = False
        Me.lblPrethodni.Text = "lblPrethodni"
        Me.lblPrethodni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldPrethodniPrimitak
        '
        Me.fldPrethodniPrimitak.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPrethodniPrimitak.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPrethodniPrimitak.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldPrethodniPrimitak.LocationFloat = New DevExpress.Utils.PointFloat(387.2917!, 20.83336!)
        Me.fldPrethodniPrimitak.Name = "fldPrethodniPrimitak"
        Me.fldPrethodniPrimitak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPrethodniPrimitak.SizeF = New System.Drawing.SizeF(117.9166!, 18.83334!)
        Me.fldPrethodniPrimitak.StylePriority.UseBorderDashStyle = False
        Me.fldPrethodniPrimitak.StylePriority.UseBorders = False
        Me.fldPrethodniPrimitak.StylePriority.UseFont = False
        Me.fldPrethodniPrimitak.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        Me.fldPrethodniPrimitak.Summary = XrSummary1
        Me.fldPrethodniPrimitak.Text = "fldPrethodniPrimitak"
        Me.fldPrethodniPrimitak.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPrethodniIzdatak
        '
        Me.fldPrethodniIzdatak.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPrethodniIzdatak.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPrethodniIzdatak.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldPrethodniIzdatak.LocationFloat = New DevExpress.Utils.PointFloat(505.2083!, 20.83336!)
        Me.fldPrethodniIzdatak.Name = "fldPrethodniIzdatak"
        Me.fldPrethodniIzdatak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 4, 0, 0, 100.0!)
        Me.fldPrethodniIzdatak.SizeF = New System.Drawing.SizeF(119.9165!, 18.83334!)
        Me.fldPrethodniIzdatak.StylePriority.UseBorderDashStyle = False
        Me.fldPrethodniIzdatak.StylePriority.UseBorders = False
        Me.fldPrethodniIzdatak.StylePriority.UseFont = False
        Me.fldPrethodniIzdatak.StylePriority.UsePadding = False
        Me.fldPrethodniIzdatak.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        Me.fldPrethodniIzdatak.Summary = XrSummary2
        Me.fldPrethodniIzdatak.Text = "fldPrethodniIzdatak"
        Me.fldPrethodniIzdatak.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPrethodniSaldo
        '
        Me.fldPrethodniSaldo.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPrethodniSaldo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPrethodniSaldo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldPrethodniSaldo.LocationFloat = New DevExpress.Utils.PointFloat(625.125!, 20.83336!)
        Me.fldPrethodniSaldo.Name = "fldPrethodniSaldo"
        Me.fldPrethodniSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPrethodniSaldo.SizeF = New System.Drawing.SizeF(119.0!, 18.83333!)
        Me.fldPrethodniSaldo.StylePriority.UseBorderDashStyle = False
        Me.fldPrethodniSaldo.StylePriority.UseBorders = False
        Me.fldPrethodniSaldo.StylePriority.UseFont = False
        Me.fldPrethodniSaldo.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        Me.fldPrethodniSaldo.Summary = XrSummary3
        Me.fldPrethodniSaldo.Text = "fldPrethodniSaldo"
        Me.fldPrethodniSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPromet
        '
        Me.lblPromet.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPromet.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPromet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPromet.LocationFloat = New DevExpress.Utils.PointFloat(2.000014!, 39.66668!)
        Me.lblPromet.Name = "lblPromet"
        Me.lblPromet.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPromet.SizeF = New System.Drawing.SizeF(385.2917!, 18.83334!)
        Me.lblPromet.StylePriority.UseBorderDashStyle = False
        Me.lblPromet.StylePriority.UseBorders = False
        Me.lblPromet.StylePriority.UseFont = False
        Me.lblPromet.StylePriority.UseTextAlignment = False
        Me.lblPromet.Text = "lblPromet"
        Me.lblPromet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldPrometPrimitak
        '
        Me.fldPrometPrimitak.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPrometPrimitak.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPrometPrimitak.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BlagIzvjestajDT.PRIMITAK")})
        Me.fldPrometPrimitak.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldPrometPrimitak.LocationFloat = New DevExpress.Utils.PointFloat(387.2917!, 39.66668!)
        Me.fldPrometPrimitak.Name = "fldPrometPrimitak"
        Me.fldPrometPrimitak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPrometPrimitak.SizeF = New System.Drawing.SizeF(117.9166!, 18.83334!)
        Me.fldPrometPrimitak.StylePriority.UseBorderDashStyle = False
        Me.fldPrometPrimitak.StylePriority.UseBorders = False
        Me.fldPrometPrimitak.StylePriority.UseFont = False
        Me.fldPrometPrimitak.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldPrometPrimitak.Summary = XrSummary4
        Me.fldPrometPrimitak.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPrometIzdatak
        '
        Me.fldPrometIzdatak.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPrometIzdatak.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPrometIzdatak.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BlagIzvjestajDT.IZDATAK")})
        Me.fldPrometIzdatak.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldPrometIzdatak.LocationFloat = New DevExpress.Utils.PointFloat(505.2083!, 39.66668!)
        Me.fldPrometIzdatak.Name = "fldPrometIzdatak"
        Me.fldPrometIzdatak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 4, 0, 0, 100.0!)
        Me.fldPrometIzdatak.SizeF = New System.Drawing.SizeF(119.9167!, 18.83334!)
        Me.fldPrometIzdatak.StylePriority.UseBorderDashStyle = False
        Me.fldPrometIzdatak.StylePriority.UseBorders = False
        Me.fldPrometIzdatak.StylePriority.UseFont = False
        Me.fldPrometIzdatak.StylePriority.UsePadding = False
        Me.fldPrometIzdatak.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldPrometIzdatak.Summary = XrSummary5
        Me.fldPrometIzdatak.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPrometSaldo
        '
        Me.fldPrometSaldo.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldPrometSaldo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPrometSaldo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldPrometSaldo.LocationFloat = New DevExpress.Utils.PointFloat(625.125!, 39.66668!)
        Me.fldPrometSaldo.Name = "fldPrometSaldo"
        Me.fldPrometSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPrometSaldo.SizeF = New System.Drawing.SizeF(119.0!, 18.83334!)
        Me.fldPrometSaldo.StylePriority.UseBorderDashStyle = False
        Me.fldPrometSaldo.StylePriority.UseBorders = False
        Me.fldPrometSaldo.StylePriority.UseFont = False
        Me.fldPrometSaldo.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        Me.fldPrometSaldo.Summary = XrSummary6
        Me.fldPrometSaldo.Text = "fldPrometSaldo"
        Me.fldPrometSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblUkupno
        '
        Me.lblUkupno.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblUkupno.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblUkupno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUkupno.LocationFloat = New DevExpress.Utils.PointFloat(2.000014!, 58.50003!)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupno.SizeF = New System.Drawing.SizeF(385.2917!, 18.83334!)
        Me.lblUkupno.StylePriority.UseBorderDashStyle = False
        Me.lblUkupno.StylePriority.UseBorders = False
        Me.lblUkupno.StylePriority.UseFont = False
        Me.lblUkupno.StylePriority.UseTextAlignment = False
        Me.lblUkupno.Text = "lblUkupno"
        Me.lblUkupno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldUkupnoPrimitak
        '
        Me.fldUkupnoPrimitak.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldUkupnoPrimitak.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldUkupnoPrimitak.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldUkupnoPrimitak.LocationFloat = New DevExpress.Utils.PointFloat(387.2918!, 58.50003!)
        Me.fldUkupnoPrimitak.Name = "fldUkupnoPrimitak"
        Me.fldUkupnoPrimitak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldUkupnoPrimitak.SizeF = New System.Drawing.SizeF(117.9165!, 18.83334!)
        Me.fldUkupnoPrimitak.StylePriority.UseBorderDashStyle = False
        Me.fldUkupnoPrimitak.StylePriority.UseBorders = False
        Me.fldUkupnoPrimitak.StylePriority.UseFont = False
        Me.fldUkupnoPrimitak.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        Me.fldUkupnoPrimitak.Summary = XrSummary7
        Me.fldUkupnoPrimitak.Text = "fldUkupnoPrimitak"
        Me.fldUkupnoPrimitak.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldUkupnoIzdatak
        '
        Me.fldUkupnoIzdatak.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldUkupnoIzdatak.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldUkupnoIzdatak.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldUkupnoIzdatak.LocationFloat = New DevExpress.Utils.PointFloat(505.2083!, 58.50003!)
        Me.fldUkupnoIzdatak.Name = "fldUkupnoIzdatak"
        Me.fldUkupnoIzdatak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 4, 0, 0, 100.0!)
        Me.fldUkupnoIzdatak.SizeF = New System.Drawing.SizeF(119.9167!, 18.83334!)
        Me.fldUkupnoIzdatak.StylePriority.UseBorderDashStyle = False
        Me.fldUkupnoIzdatak.StylePriority.UseBorders = False
        Me.fldUkupnoIzdatak.StylePriority.UseFont = False
        Me.fldUkupnoIzdatak.StylePriority.UsePadding = False
        Me.fldUkupnoIzdatak.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        Me.fldUkupnoIzdatak.Summary = XrSummary8
        Me.fldUkupnoIzdatak.Text = "fldUkupnoIzdatak"
        Me.fldUkupnoIzdatak.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldUkupnoSaldo
        '
        Me.fldUkupnoSaldo.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldUkupnoSaldo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldUkupnoSaldo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldUkupnoSaldo.LocationFloat = New DevExpress.Utils.PointFloat(625.125!, 58.50003!)
        Me.fldUkupnoSaldo.Name = "fldUkupnoSaldo"
        Me.fldUkupnoSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldUkupnoSaldo.SizeF = New System.Drawing.SizeF(119.0!, 18.83334!)
        Me.fldUkupnoSaldo.StylePriority.UseBorderDashStyle = False
        Me.fldUkupnoSaldo.StylePriority.UseBorders = False
        Me.fldUkupnoSaldo.StylePriority.UseFont = False
        Me.fldUkupnoSaldo.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:n2}"
        Me.fldUkupnoSaldo.Summary = XrSummary9
        Me.fldUkupnoSaldo.Text = "fldUkupnoSaldo"
        Me.fldUkupnoSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblBlagajnik
        '
        Me.lblBlagajnik.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblBlagajnik.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblBlagajnik.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBlagajnik.LocationFloat = New DevExpress.Utils.PointFloat(385.2918!, 94.79166!)
        Me.lblBlagajnik.Name = "lblBlagajnik"
        Me.lblBlagajnik.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 2, 0, 0, 100.0!)
        Me.lblBlagajnik.SizeF = New System.Drawing.SizeF(361.7082!, 35.83337!)
        Me.lblBlagajnik.StylePriority.UseBorderDashStyle = False
        Me.lblBlagajnik.StylePriority.UseBorders = False
        Me.lblBlagajnik.StylePriority.UseFont = False
        Me.lblBlagajnik.StylePriority.UsePadding = False
        Me.lblBlagajnik.StylePriority.UseTextAlignment = False
        Me.lblBlagajnik.Text = "lblBlagajnik"
        Me.lblBlagajnik.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblKontrolisao
        '
        Me.lblKontrolisao.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblKontrolisao.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKontrolisao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKontrolisao.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 94.79166!)
        Me.lblKontrolisao.Name = "lblKontrolisao"
        Me.lblKontrolisao.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 2, 0, 0, 100.0!)
        Me.lblKontrolisao.SizeF = New System.Drawing.SizeF(385.2918!, 35.83337!)
        Me.lblKontrolisao.StylePriority.UseBorderDashStyle = False
        Me.lblKontrolisao.StylePriority.UseBorders = False
        Me.lblKontrolisao.StylePriority.UseFont = False
        Me.lblKontrolisao.StylePriority.UsePadding = False
        Me.lblKontrolisao.StylePriority.UseTextAlignment = False
        Me.lblKontrolisao.Text = "lblKontrolisao"
        Me.lblKontrolisao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight})
        Me.PageFooter.HeightF = 17.29164!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(300.6247!, 6.357829E-05!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(144.9381!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(445.5629!, 6.357829E-05!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(300.5001!, 17.29157!)
        Me.txtUser.StylePriority.UseBorders = False
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(300.6247!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'txtObrJed
        '
        Me.txtObrJed.CanGrow = False
        Me.txtObrJed.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtObrJed.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 83.95802!)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtObrJed.SizeF = New System.Drawing.SizeF(205.2083!, 17.71654!)
        Me.txtObrJed.StylePriority.UseFont = False
        Me.txtObrJed.StylePriority.UseTextAlignment = False
        Me.txtObrJed.Text = "txtObrJed"
        Me.txtObrJed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtObrJed.WordWrap = False
        '
        'GKBlagIzvjestajPeriod
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter, Me.PageFooter})
        Me.DataMember = "BlagIzvjestajDT"
        Me.DataSource = Me.Izvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "13.1"
        CType(Me.Izvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPeriod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSubTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Izvjestaji1 As Izvjestaji
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblIzdatak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrimitak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOpis As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNalog As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblPrethodni As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPromet As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPrometIzdatak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPrometPrimitak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents fldPrometSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBlagajnik As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKontrolisao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRekapitulacija As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaldo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIzdatak2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrimitak2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtValuta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldUkupnoSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldUkupnoIzdatak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldUkupnoPrimitak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPrethodniSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPrethodniIzdatak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPrethodniPrimitak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents txtObrJed As DevExpress.XtraReports.UI.XRLabel
End Class
