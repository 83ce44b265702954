<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrometReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the component designer
    'It can be modified using the component designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Izvjestaji1 = New LineWin.Izvjestaji()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtSubTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotrazuje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDuguje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKonto = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblUkupno = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageFooter1 = New DevExpress.XtraReports.UI.PageFooterBand()
        CType(Me.Izvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine5, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.Detail.HeightF = 17.79167!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine5
        '
        Me.XrLine5.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
        '
        'XrLabel6
        '
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Promet.SALDO", "{0:n2}")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(645.0!, 2.083333!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(100.0!, 15.70833!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel5
        '
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Promet.POTRAZUJE", "{0:n2}")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(545.0!, 2.083333!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(100.0!, 15.70833!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Promet.DUGUJE", "{0:n2}")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(445.0!, 2.083333!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(100.0!, 15.70833!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Promet.NAZIV")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(155.2083!, 2.083333!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(289.7916!, 15.70833!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Promet.KONTO")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(85.41666!, 2.083333!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(69.79165!, 15.70833!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Promet.SIFRA")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.083333!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(85.41666!, 15.70833!)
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
        'Izvjestaji1
        '
        Me.Izvjestaji1.DataSetName = "Izvjestaji"
        Me.Izvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtSubTitle, Me.txtTitle, Me.txtMojaFirma})
        Me.ReportHeader.HeightF = 92.70834!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtSubTitle
        '
        Me.txtSubTitle.CanGrow = False
        Me.txtSubTitle.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtSubTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 59.65519!)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle.SizeF = New System.Drawing.SizeF(747.0!, 22.4915!)
        Me.txtSubTitle.StylePriority.UseFont = False
        Me.txtSubTitle.StylePriority.UseTextAlignment = False
        Me.txtSubTitle.Text = "txtSubTitle"
        Me.txtSubTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.txtSubTitle.WordWrap = False
        '
        'txtTitle
        '
        Me.txtTitle.CanGrow = False
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.9137!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(747.0!, 28.7415!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.txtTitle.WordWrap = False
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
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
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSaldo, Me.lblPotrazuje, Me.lblDuguje, Me.lblNaziv, Me.lblKonto, Me.lblSifra, Me.XrLine3, Me.XrLine2})
        Me.PageHeader.HeightF = 56.25!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblSaldo
        '
        Me.lblSaldo.CanGrow = False
        Me.lblSaldo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo.LocationFloat = New DevExpress.Utils.PointFloat(644.9999!, 2.083333!)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSaldo.SizeF = New System.Drawing.SizeF(100.0001!, 44.16666!)
        Me.lblSaldo.StylePriority.UseFont = False
        Me.lblSaldo.StylePriority.UseTextAlignment = False
        Me.lblSaldo.Text = "lblSaldo"
        Me.lblSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblSaldo.WordWrap = False
        '
        'lblPotrazuje
        '
        Me.lblPotrazuje.CanGrow = False
        Me.lblPotrazuje.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblPotrazuje.LocationFloat = New DevExpress.Utils.PointFloat(544.9999!, 2.083333!)
        Me.lblPotrazuje.Name = "lblPotrazuje"
        Me.lblPotrazuje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotrazuje.SizeF = New System.Drawing.SizeF(100.0001!, 44.16666!)
        Me.lblPotrazuje.StylePriority.UseFont = False
        Me.lblPotrazuje.StylePriority.UseTextAlignment = False
        Me.lblPotrazuje.Text = "lblPotrazuje"
        Me.lblPotrazuje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblPotrazuje.WordWrap = False
        '
        'lblDuguje
        '
        Me.lblDuguje.CanGrow = False
        Me.lblDuguje.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDuguje.LocationFloat = New DevExpress.Utils.PointFloat(444.9999!, 2.083333!)
        Me.lblDuguje.Name = "lblDuguje"
        Me.lblDuguje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDuguje.SizeF = New System.Drawing.SizeF(100.0001!, 44.16666!)
        Me.lblDuguje.StylePriority.UseFont = False
        Me.lblDuguje.StylePriority.UseTextAlignment = False
        Me.lblDuguje.Text = "lblDuguje"
        Me.lblDuguje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblDuguje.WordWrap = False
        '
        'lblNaziv
        '
        Me.lblNaziv.CanGrow = False
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(155.2083!, 2.083333!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(289.7916!, 44.16666!)
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblNaziv.WordWrap = False
        '
        'lblKonto
        '
        Me.lblKonto.CanGrow = False
        Me.lblKonto.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblKonto.LocationFloat = New DevExpress.Utils.PointFloat(85.41666!, 2.083333!)
        Me.lblKonto.Name = "lblKonto"
        Me.lblKonto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKonto.SizeF = New System.Drawing.SizeF(69.79163!, 44.16666!)
        Me.lblKonto.StylePriority.UseFont = False
        Me.lblKonto.StylePriority.UseTextAlignment = False
        Me.lblKonto.Text = "lblKonto"
        Me.lblKonto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblKonto.WordWrap = False
        '
        'lblSifra
        '
        Me.lblSifra.CanGrow = False
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.083333!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(85.41666!, 44.16666!)
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblSifra.WordWrap = False
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 50.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblUkupno, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLine1})
        Me.ReportFooter.HeightF = 19.79167!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblUkupno
        '
        Me.lblUkupno.CanGrow = False
        Me.lblUkupno.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblUkupno.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.083333!)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupno.SizeF = New System.Drawing.SizeF(156.7708!, 15.74805!)
        Me.lblUkupno.StylePriority.UseFont = False
        Me.lblUkupno.StylePriority.UseTextAlignment = False
        Me.lblUkupno.Text = "ukupno"
        Me.lblUkupno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblUkupno.WordWrap = False
        '
        'XrLabel9
        '
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Promet.SALDO")})
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(645.0!, 2.083333!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(100.0!, 15.70833!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel9.Summary = XrSummary1
        Me.XrLabel9.Text = "XrLabel6"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel8
        '
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Promet.POTRAZUJE")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(545.0!, 2.083333!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(100.0!, 15.70833!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel8.Summary = XrSummary2
        Me.XrLabel8.Text = "XrLabel5"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Promet.DUGUJE")})
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(445.0!, 2.083333!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(100.0!, 15.70833!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel7.Summary = XrSummary3
        Me.XrLabel7.Text = "XrLabel4"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtUser, Me.XrPageInfo1, Me.txtCopyRight, Me.XrLine4})
        Me.PageFooter.HeightF = 19.79167!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtUser
        '
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(444.4999!, 2.083397!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(300.5001!, 17.29157!)
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(320.8333!, 2.083397!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(99.99997!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.083333!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(300.6247!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'XrLine4
        '
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
        '
        'PageFooter1
        '
        Me.PageFooter1.Name = "PageFooter1"
        '
        'PrometReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter, Me.PageFooter})
        Me.DataMember = "Promet"
        Me.DataSource = Me.Izvjestaji1
        Me.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "12.2"
        CType(Me.Izvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Izvjestaji1 As LineWin.Izvjestaji
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSubTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotrazuje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDuguje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKonto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter1 As DevExpress.XtraReports.UI.PageFooterBand
End Class
