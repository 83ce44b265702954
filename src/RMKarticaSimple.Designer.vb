<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RMKarticaSimple
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldCijena = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPotrazuje = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldDuguje = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldIzlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtSubTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblValuta = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSubTitle2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblIznos = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotrazuje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDuguje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCijena = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIzlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNalog = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVrstaDokumenta = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatDok = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDok = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDokument = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblUkupno = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumUlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumIzlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldCijena, Me.fldStanje, Me.fldSaldo, Me.fldPotrazuje, Me.fldDuguje, Me.fldUlaz, Me.fldIzlaz, Me.XrLabel7, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3})
        Me.Detail.HeightF = 15.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldCijena
        '
        Me.fldCijena.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldCijena.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldCijena.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_MPC", "{0:n2}")})
        Me.fldCijena.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldCijena.LocationFloat = New DevExpress.Utils.PointFloat(473.0!, 0.0!)
        Me.fldCijena.Name = "fldCijena"
        Me.fldCijena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldCijena.SizeF = New System.Drawing.SizeF(65.0!, 15.0!)
        Me.fldCijena.StylePriority.UseBorderDashStyle = False
        Me.fldCijena.StylePriority.UseBorders = False
        Me.fldCijena.StylePriority.UseFont = False
        Me.fldCijena.StylePriority.UseTextAlignment = False
        Me.fldCijena.Text = "fldCijena"
        Me.fldCijena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldStanje
        '
        Me.fldStanje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV")})
        Me.fldStanje.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldStanje.LocationFloat = New DevExpress.Utils.PointFloat(407.0!, 0.0!)
        Me.fldStanje.Name = "fldStanje"
        Me.fldStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldStanje.SizeF = New System.Drawing.SizeF(66.0!, 15.0!)
        Me.fldStanje.StylePriority.UseFont = False
        Me.fldStanje.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RunningSum
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldStanje.Summary = XrSummary1
        Me.fldStanje.Text = "fldStanje"
        Me.fldStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldSaldo
        '
        Me.fldSaldo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZNV")})
        Me.fldSaldo.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldSaldo.LocationFloat = New DevExpress.Utils.PointFloat(672.0!, 0.0!)
        Me.fldSaldo.Name = "fldSaldo"
        Me.fldSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSaldo.SizeF = New System.Drawing.SizeF(74.99994!, 15.0!)
        Me.fldSaldo.StylePriority.UseFont = False
        Me.fldSaldo.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.RunningSum
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSaldo.Summary = XrSummary2
        Me.fldSaldo.Text = "fldSaldo"
        Me.fldSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPotrazuje
        '
        Me.fldPotrazuje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZMPV", "{0:n2}")})
        Me.fldPotrazuje.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPotrazuje.LocationFloat = New DevExpress.Utils.PointFloat(605.0!, 0.0!)
        Me.fldPotrazuje.Name = "fldPotrazuje"
        Me.fldPotrazuje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPotrazuje.SizeF = New System.Drawing.SizeF(67.0!, 15.0!)
        Me.fldPotrazuje.StylePriority.UseFont = False
        Me.fldPotrazuje.StylePriority.UseTextAlignment = False
        Me.fldPotrazuje.Text = "fldPotrazuje"
        Me.fldPotrazuje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldDuguje
        '
        Me.fldDuguje.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldDuguje.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldDuguje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMPV", "{0:n2}")})
        Me.fldDuguje.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldDuguje.LocationFloat = New DevExpress.Utils.PointFloat(538.0!, 0.0!)
        Me.fldDuguje.Name = "fldDuguje"
        Me.fldDuguje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldDuguje.SizeF = New System.Drawing.SizeF(67.0!, 15.0!)
        Me.fldDuguje.StylePriority.UseBorderDashStyle = False
        Me.fldDuguje.StylePriority.UseBorders = False
        Me.fldDuguje.StylePriority.UseFont = False
        Me.fldDuguje.StylePriority.UseTextAlignment = False
        Me.fldDuguje.Text = "fldDuguje"
        Me.fldDuguje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldUlaz
        '
        Me.fldUlaz.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldUlaz.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldUlaz.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZ", "{0:n2}")})
        Me.fldUlaz.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldUlaz.LocationFloat = New DevExpress.Utils.PointFloat(275.0!, 0.0!)
        Me.fldUlaz.Name = "fldUlaz"
        Me.fldUlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldUlaz.SizeF = New System.Drawing.SizeF(66.0!, 15.0!)
        Me.fldUlaz.StylePriority.UseBorderDashStyle = False
        Me.fldUlaz.StylePriority.UseBorders = False
        Me.fldUlaz.StylePriority.UseFont = False
        Me.fldUlaz.StylePriority.UseTextAlignment = False
        Me.fldUlaz.Text = "fldUlaz"
        Me.fldUlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldIzlaz
        '
        Me.fldIzlaz.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZ", "{0:n2}")})
        Me.fldIzlaz.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldIzlaz.LocationFloat = New DevExpress.Utils.PointFloat(341.0!, 0.0!)
        Me.fldIzlaz.Name = "fldIzlaz"
        Me.fldIzlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldIzlaz.SizeF = New System.Drawing.SizeF(66.0!, 15.0!)
        Me.fldIzlaz.StylePriority.UseFont = False
        Me.fldIzlaz.StylePriority.UseTextAlignment = False
        Me.fldIzlaz.Text = "fldIzlaz"
        Me.fldIzlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel7
        '
        Me.XrLabel7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(210.0!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(64.99995!, 15.0!)
        Me.XrLabel7.StylePriority.UseBorderDashStyle = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "[RMZ_VN]-[RMZ_NALOG]"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DATDOK", "{0:dd.MM.yy.}")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(155.0!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(55.0!, 15.0!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DOK")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(80.0!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(75.0!, 15.0!)
        Me.XrLabel4.StylePriority.UseBorderDashStyle = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.VDNaziv")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(80.0!, 15.0!)
        Me.XrLabel3.StylePriority.UseBorderDashStyle = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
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
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtSubTitle, Me.lblValuta, Me.txtSubTitle2, Me.txtTitle, Me.txtMojaFirma})
        Me.ReportHeader.HeightF = 103.679!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtSubTitle
        '
        Me.txtSubTitle.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtSubTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.9998977!, 67.18748!)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle.SizeF = New System.Drawing.SizeF(746.0!, 22.4915!)
        Me.txtSubTitle.StylePriority.UseFont = False
        Me.txtSubTitle.StylePriority.UseTextAlignment = False
        Me.txtSubTitle.Text = "txtSubTitle"
        Me.txtSubTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblValuta
        '
        Me.lblValuta.CanGrow = False
        Me.lblValuta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblValuta.LocationFloat = New DevExpress.Utils.PointFloat(638.7714!, 89.67899!)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblValuta.SizeF = New System.Drawing.SizeF(108.2286!, 14.00001!)
        Me.lblValuta.StylePriority.UseFont = False
        Me.lblValuta.StylePriority.UseTextAlignment = False
        Me.lblValuta.Text = "lblValuta"
        Me.lblValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblValuta.WordWrap = False
        '
        'txtSubTitle2
        '
        Me.txtSubTitle2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtSubTitle2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 89.679!)
        Me.txtSubTitle2.Name = "txtSubTitle2"
        Me.txtSubTitle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle2.SizeF = New System.Drawing.SizeF(638.7714!, 14.0!)
        Me.txtSubTitle2.StylePriority.UseFont = False
        Me.txtSubTitle2.StylePriority.UseTextAlignment = False
        Me.txtSubTitle2.Text = "txtSubTitle2"
        Me.txtSubTitle2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 33.85417!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(746.9999!, 28.7415!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.txtTitle.WordWrap = False
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(747.0!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblIznos, Me.lblSaldo, Me.lblPotrazuje, Me.lblDuguje, Me.lblCijena, Me.lblStanje, Me.lblIzlaz, Me.lblUlaz, Me.lblKolicina, Me.lblNalog, Me.lblVrstaDokumenta, Me.lblDatDok, Me.lblDok, Me.lblDokument})
        Me.PageHeader.HeightF = 46.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblIznos
        '
        Me.lblIznos.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblIznos.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblIznos.LocationFloat = New DevExpress.Utils.PointFloat(538.0!, 0.0!)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIznos.SizeF = New System.Drawing.SizeF(208.9999!, 23.0!)
        Me.lblIznos.StylePriority.UseBorders = False
        Me.lblIznos.StylePriority.UseFont = False
        Me.lblIznos.StylePriority.UseTextAlignment = False
        Me.lblIznos.Text = "lblIznos"
        Me.lblIznos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSaldo
        '
        Me.lblSaldo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSaldo.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblSaldo.LocationFloat = New DevExpress.Utils.PointFloat(672.0!, 23.0!)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSaldo.SizeF = New System.Drawing.SizeF(75.0!, 23.0!)
        Me.lblSaldo.StylePriority.UseBorders = False
        Me.lblSaldo.StylePriority.UseFont = False
        Me.lblSaldo.StylePriority.UseTextAlignment = False
        Me.lblSaldo.Text = "lblSaldo"
        Me.lblSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPotrazuje
        '
        Me.lblPotrazuje.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPotrazuje.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblPotrazuje.LocationFloat = New DevExpress.Utils.PointFloat(605.0!, 23.0!)
        Me.lblPotrazuje.Name = "lblPotrazuje"
        Me.lblPotrazuje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotrazuje.SizeF = New System.Drawing.SizeF(67.00006!, 23.0!)
        Me.lblPotrazuje.StylePriority.UseBorders = False
        Me.lblPotrazuje.StylePriority.UseFont = False
        Me.lblPotrazuje.StylePriority.UseTextAlignment = False
        Me.lblPotrazuje.Text = "lblPotrazuje"
        Me.lblPotrazuje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDuguje
        '
        Me.lblDuguje.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDuguje.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblDuguje.LocationFloat = New DevExpress.Utils.PointFloat(537.9999!, 23.0!)
        Me.lblDuguje.Name = "lblDuguje"
        Me.lblDuguje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDuguje.SizeF = New System.Drawing.SizeF(67.00012!, 23.0!)
        Me.lblDuguje.StylePriority.UseBorders = False
        Me.lblDuguje.StylePriority.UseFont = False
        Me.lblDuguje.StylePriority.UseTextAlignment = False
        Me.lblDuguje.Text = "lblDuguje"
        Me.lblDuguje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCijena
        '
        Me.lblCijena.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblCijena.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblCijena.LocationFloat = New DevExpress.Utils.PointFloat(472.9999!, 0.0!)
        Me.lblCijena.Name = "lblCijena"
        Me.lblCijena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCijena.SizeF = New System.Drawing.SizeF(65.0!, 46.0!)
        Me.lblCijena.StylePriority.UseBorders = False
        Me.lblCijena.StylePriority.UseFont = False
        Me.lblCijena.StylePriority.UseTextAlignment = False
        Me.lblCijena.Text = "lblCijena"
        Me.lblCijena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStanje
        '
        Me.lblStanje.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblStanje.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblStanje.LocationFloat = New DevExpress.Utils.PointFloat(406.9999!, 23.0!)
        Me.lblStanje.Name = "lblStanje"
        Me.lblStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStanje.SizeF = New System.Drawing.SizeF(66.0!, 23.0!)
        Me.lblStanje.StylePriority.UseBorders = False
        Me.lblStanje.StylePriority.UseFont = False
        Me.lblStanje.StylePriority.UseTextAlignment = False
        Me.lblStanje.Text = "stanje"
        Me.lblStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblIzlaz
        '
        Me.lblIzlaz.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblIzlaz.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblIzlaz.LocationFloat = New DevExpress.Utils.PointFloat(340.9999!, 23.0!)
        Me.lblIzlaz.Name = "lblIzlaz"
        Me.lblIzlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIzlaz.SizeF = New System.Drawing.SizeF(66.0!, 23.0!)
        Me.lblIzlaz.StylePriority.UseBorders = False
        Me.lblIzlaz.StylePriority.UseFont = False
        Me.lblIzlaz.StylePriority.UseTextAlignment = False
        Me.lblIzlaz.Text = "ilaz"
        Me.lblIzlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblUlaz
        '
        Me.lblUlaz.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUlaz.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblUlaz.LocationFloat = New DevExpress.Utils.PointFloat(275.0!, 23.0!)
        Me.lblUlaz.Name = "lblUlaz"
        Me.lblUlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUlaz.SizeF = New System.Drawing.SizeF(66.0!, 23.0!)
        Me.lblUlaz.StylePriority.UseBorders = False
        Me.lblUlaz.StylePriority.UseFont = False
        Me.lblUlaz.StylePriority.UseTextAlignment = False
        Me.lblUlaz.Text = "lblUlaz"
        Me.lblUlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblKolicina
        '
        Me.lblKolicina.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblKolicina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblKolicina.LocationFloat = New DevExpress.Utils.PointFloat(275.0!, 0.0!)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKolicina.SizeF = New System.Drawing.SizeF(198.0!, 23.0!)
        Me.lblKolicina.StylePriority.UseBorders = False
        Me.lblKolicina.StylePriority.UseFont = False
        Me.lblKolicina.StylePriority.UseTextAlignment = False
        Me.lblKolicina.Text = "kolicina"
        Me.lblKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNalog
        '
        Me.lblNalog.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNalog.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblNalog.LocationFloat = New DevExpress.Utils.PointFloat(210.0!, 0.0!)
        Me.lblNalog.Name = "lblNalog"
        Me.lblNalog.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNalog.SizeF = New System.Drawing.SizeF(65.0!, 46.0!)
        Me.lblNalog.StylePriority.UseBorders = False
        Me.lblNalog.StylePriority.UseFont = False
        Me.lblNalog.StylePriority.UseTextAlignment = False
        Me.lblNalog.Text = "nalog"
        Me.lblNalog.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblVrstaDokumenta
        '
        Me.lblVrstaDokumenta.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblVrstaDokumenta.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblVrstaDokumenta.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.0!)
        Me.lblVrstaDokumenta.Name = "lblVrstaDokumenta"
        Me.lblVrstaDokumenta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVrstaDokumenta.SizeF = New System.Drawing.SizeF(79.99999!, 23.0!)
        Me.lblVrstaDokumenta.StylePriority.UseBorders = False
        Me.lblVrstaDokumenta.StylePriority.UseFont = False
        Me.lblVrstaDokumenta.StylePriority.UseTextAlignment = False
        Me.lblVrstaDokumenta.Text = "vrsta"
        Me.lblVrstaDokumenta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDatDok
        '
        Me.lblDatDok.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblDatDok.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblDatDok.LocationFloat = New DevExpress.Utils.PointFloat(155.0!, 23.0!)
        Me.lblDatDok.Name = "lblDatDok"
        Me.lblDatDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatDok.SizeF = New System.Drawing.SizeF(54.99997!, 23.0!)
        Me.lblDatDok.StylePriority.UseBorders = False
        Me.lblDatDok.StylePriority.UseFont = False
        Me.lblDatDok.StylePriority.UseTextAlignment = False
        Me.lblDatDok.Text = "DatDok"
        Me.lblDatDok.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDok
        '
        Me.lblDok.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblDok.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblDok.LocationFloat = New DevExpress.Utils.PointFloat(80.0!, 23.0!)
        Me.lblDok.Name = "lblDok"
        Me.lblDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDok.SizeF = New System.Drawing.SizeF(75.0!, 23.0!)
        Me.lblDok.StylePriority.UseBorders = False
        Me.lblDok.StylePriority.UseFont = False
        Me.lblDok.StylePriority.UseTextAlignment = False
        Me.lblDok.Text = "dok"
        Me.lblDok.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDokument
        '
        Me.lblDokument.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblDokument.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblDokument.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblDokument.Name = "lblDokument"
        Me.lblDokument.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDokument.SizeF = New System.Drawing.SizeF(210.0!, 23.0!)
        Me.lblDokument.StylePriority.UseBorders = False
        Me.lblDokument.StylePriority.UseFont = False
        Me.lblDokument.StylePriority.UseTextAlignment = False
        Me.lblDokument.Text = "lblDokument"
        Me.lblDokument.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtUser, Me.XrPageInfo1, Me.txtCopyRight})
        Me.PageFooter.HeightF = 18.22917!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(405.0218!, 6.357829E-05!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(341.9782!, 17.29157!)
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
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(323.9583!, 6.357829E-05!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(81.06351!, 17.29158!)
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
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(323.9583!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblUkupno, Me.fldSumUlaz, Me.fldSumIzlaz, Me.fldSumStanje, Me.XrLabel6, Me.XrLabel2, Me.XrLabel1})
        Me.ReportFooter.HeightF = 17.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblUkupno
        '
        Me.lblUkupno.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblUkupno.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblUkupno.LocationFloat = New DevExpress.Utils.PointFloat(0.9998958!, 0.0!)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupno.SizeF = New System.Drawing.SizeF(274.0!, 17.0!)
        Me.lblUkupno.StylePriority.UseBorders = False
        Me.lblUkupno.StylePriority.UseFont = False
        Me.lblUkupno.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        Me.lblUkupno.Summary = XrSummary3
        Me.lblUkupno.Text = "XrLabel1"
        Me.lblUkupno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldSumUlaz
        '
        Me.fldSumUlaz.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldSumUlaz.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZ")})
        Me.fldSumUlaz.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldSumUlaz.LocationFloat = New DevExpress.Utils.PointFloat(275.0!, 0.0!)
        Me.fldSumUlaz.Name = "fldSumUlaz"
        Me.fldSumUlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumUlaz.SizeF = New System.Drawing.SizeF(66.00003!, 17.0!)
        Me.fldSumUlaz.StylePriority.UseBorders = False
        Me.fldSumUlaz.StylePriority.UseFont = False
        Me.fldSumUlaz.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumUlaz.Summary = XrSummary4
        Me.fldSumUlaz.Text = "fldSumUlaz"
        Me.fldSumUlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldSumIzlaz
        '
        Me.fldSumIzlaz.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldSumIzlaz.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZ")})
        Me.fldSumIzlaz.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldSumIzlaz.LocationFloat = New DevExpress.Utils.PointFloat(341.0!, 0.0!)
        Me.fldSumIzlaz.Name = "fldSumIzlaz"
        Me.fldSumIzlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumIzlaz.SizeF = New System.Drawing.SizeF(66.0!, 17.0!)
        Me.fldSumIzlaz.StylePriority.UseBorders = False
        Me.fldSumIzlaz.StylePriority.UseFont = False
        Me.fldSumIzlaz.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumIzlaz.Summary = XrSummary5
        Me.fldSumIzlaz.Text = "fldSumIzlaz"
        Me.fldSumIzlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldSumStanje
        '
        Me.fldSumStanje.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldSumStanje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV")})
        Me.fldSumStanje.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldSumStanje.LocationFloat = New DevExpress.Utils.PointFloat(407.0!, 0.0!)
        Me.fldSumStanje.Name = "fldSumStanje"
        Me.fldSumStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumStanje.SizeF = New System.Drawing.SizeF(65.99985!, 17.0!)
        Me.fldSumStanje.StylePriority.UseBorders = False
        Me.fldSumStanje.StylePriority.UseFont = False
        Me.fldSumStanje.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldSumStanje.Summary = XrSummary6
        Me.fldSumStanje.Text = "fldSumStanje"
        Me.fldSumStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMPV")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(473.0!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(132.0001!, 17.0!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel6.Summary = XrSummary7
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZMPV")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(605.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(67.0!, 17.0!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel2.Summary = XrSummary8
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZNV")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(672.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(75.0!, 17.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:n2}"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel1.Summary = XrSummary9
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RMKarticaSimple
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter, Me.ReportFooter})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HorizontalContentSplitting = DevExpress.XtraPrinting.HorizontalContentSplitting.Smart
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
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSubTitle2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValuta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNalog As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVrstaDokumenta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatDok As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDok As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDokument As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIzlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKolicina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPotrazuje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldDuguje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldUlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldIzlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSubTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldCijena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCijena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDuguje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotrazuje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblUkupno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumUlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumIzlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIznos As DevExpress.XtraReports.UI.XRLabel
End Class
