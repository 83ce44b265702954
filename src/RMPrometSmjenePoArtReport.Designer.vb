<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RMPrometSmjenePoArtReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPopust = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldCijena = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblSubTitle2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSubTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRekapitulacijaPoreza = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNacinPlacanja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblIznos = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPopust = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCijena = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.GHKasa = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKasa = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHGrupa = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicinaSum = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKategorije = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel9, Me.fldPopust, Me.fldCijena, Me.fldKolicina, Me.XrLabel4, Me.XrLabel3})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PrometSmjeneDT.Iznos", "{0:n2}")})
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(634.2917!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(112.7083!, 16.0!)
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldPopust
        '
        Me.fldPopust.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PrometSmjeneDT.Popust", "{0:n2}")})
        Me.fldPopust.LocationFloat = New DevExpress.Utils.PointFloat(565.0209!, 0.0!)
        Me.fldPopust.Name = "fldPopust"
        Me.fldPopust.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopust.SizeF = New System.Drawing.SizeF(69.27081!, 16.0!)
        Me.fldPopust.StylePriority.UseTextAlignment = False
        Me.fldPopust.Text = "fldPopust"
        Me.fldPopust.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldCijena
        '
        Me.fldCijena.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PrometSmjeneDT.Cijena", "{0:n2}")})
        Me.fldCijena.LocationFloat = New DevExpress.Utils.PointFloat(470.75!, 0.0!)
        Me.fldCijena.Name = "fldCijena"
        Me.fldCijena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldCijena.SizeF = New System.Drawing.SizeF(94.27084!, 16.0!)
        Me.fldCijena.StylePriority.UseTextAlignment = False
        Me.fldCijena.Text = "fldCijena"
        Me.fldCijena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldKolicina
        '
        Me.fldKolicina.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PrometSmjeneDT.Kolicina", "{0:n2}")})
        Me.fldKolicina.LocationFloat = New DevExpress.Utils.PointFloat(390.75!, 0.0!)
        Me.fldKolicina.Name = "fldKolicina"
        Me.fldKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicina.SizeF = New System.Drawing.SizeF(80.0!, 16.0!)
        Me.fldKolicina.StylePriority.UseTextAlignment = False
        Me.fldKolicina.Text = "fldKolicina"
        Me.fldKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PrometSmjeneDT.ART_NAZIV")})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(94.27084!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(296.4791!, 16.0!)
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PrometSmjeneDT.RMS_SIFRA")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(94.27084!, 16.0!)
        Me.XrLabel3.Text = "XrLabel3"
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSubTitle2, Me.txtSubTitle, Me.txtTitle, Me.txtMojaFirma})
        Me.ReportHeader.HeightF = 99.44134!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblSubTitle2
        '
        Me.lblSubTitle2.CanGrow = False
        Me.lblSubTitle2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSubTitle2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 81.44134!)
        Me.lblSubTitle2.Name = "lblSubTitle2"
        Me.lblSubTitle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSubTitle2.SizeF = New System.Drawing.SizeF(747.0!, 18.0!)
        Me.lblSubTitle2.StylePriority.UseFont = False
        Me.lblSubTitle2.StylePriority.UseTextAlignment = False
        Me.lblSubTitle2.Text = "lblSubTitle2"
        Me.lblSubTitle2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblSubTitle2.WordWrap = False
        '
        'txtSubTitle
        '
        Me.txtSubTitle.CanGrow = False
        Me.txtSubTitle.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtSubTitle.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 58.94982!)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle.SizeF = New System.Drawing.SizeF(746.9999!, 22.4915!)
        Me.txtSubTitle.StylePriority.UseFont = False
        Me.txtSubTitle.StylePriority.UseTextAlignment = False
        Me.txtSubTitle.Text = "txtSubTitle"
        Me.txtSubTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.txtSubTitle.WordWrap = False
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.20833!)
        Me.txtTitle.Multiline = True
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(747.0!, 28.74149!)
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
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(747.0!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight})
        Me.PageFooter.HeightF = 17.29163!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(300.6247!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(145.8752!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(446.4999!, 0.0!)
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
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblKategorije, Me.XrLabel5, Me.lblRekapitulacijaPoreza, Me.lblNacinPlacanja, Me.lblTotal, Me.XrLabel12})
        Me.ReportFooter.HeightF = 95.58334!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel5
        '
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PrometSmjeneDT.Popust")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(477.7292!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(156.5625!, 18.0!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.IgnoreNullValues = True
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel5.Summary = XrSummary1
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblRekapitulacijaPoreza
        '
        Me.lblRekapitulacijaPoreza.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.lblRekapitulacijaPoreza.LocationFloat = New DevExpress.Utils.PointFloat(390.75!, 31.87498!)
        Me.lblRekapitulacijaPoreza.Multiline = True
        Me.lblRekapitulacijaPoreza.Name = "lblRekapitulacijaPoreza"
        Me.lblRekapitulacijaPoreza.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRekapitulacijaPoreza.SizeF = New System.Drawing.SizeF(356.25!, 23.0!)
        Me.lblRekapitulacijaPoreza.StylePriority.UseFont = False
        Me.lblRekapitulacijaPoreza.Text = "lblRekapitulacijaPoreza"
        '
        'lblNacinPlacanja
        '
        Me.lblNacinPlacanja.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.lblNacinPlacanja.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 31.87498!)
        Me.lblNacinPlacanja.Multiline = True
        Me.lblNacinPlacanja.Name = "lblNacinPlacanja"
        Me.lblNacinPlacanja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNacinPlacanja.SizeF = New System.Drawing.SizeF(352.4999!, 23.0!)
        Me.lblNacinPlacanja.StylePriority.UseFont = False
        Me.lblNacinPlacanja.Text = "lblNacinPlacanja"
        '
        'lblTotal
        '
        Me.lblTotal.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTotal.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal.SizeF = New System.Drawing.SizeF(477.7292!, 18.0!)
        Me.lblTotal.StylePriority.UseBorders = False
        Me.lblTotal.StylePriority.UseFont = False
        Me.lblTotal.Text = "lblTotal"
        '
        'XrLabel12
        '
        Me.XrLabel12.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PrometSmjeneDT.Iznos")})
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(634.2916!, 0.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(112.7084!, 18.0!)
        Me.XrLabel12.StylePriority.UseBorderDashStyle = False
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.IgnoreNullValues = True
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel12.Summary = XrSummary2
        Me.XrLabel12.Text = "XrLabel12"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblIznos, Me.lblPopust, Me.lblCijena, Me.lblKolicina, Me.lblNaziv, Me.lblSifra})
        Me.PageHeader.HeightF = 44.00001!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblIznos
        '
        Me.lblIznos.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblIznos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIznos.LocationFloat = New DevExpress.Utils.PointFloat(634.2916!, 10.00001!)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIznos.SizeF = New System.Drawing.SizeF(112.7083!, 33.99999!)
        Me.lblIznos.StylePriority.UseBorders = False
        Me.lblIznos.StylePriority.UseFont = False
        Me.lblIznos.StylePriority.UseTextAlignment = False
        Me.lblIznos.Text = "lblIznos"
        Me.lblIznos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPopust
        '
        Me.lblPopust.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPopust.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPopust.LocationFloat = New DevExpress.Utils.PointFloat(565.0208!, 10.00001!)
        Me.lblPopust.Name = "lblPopust"
        Me.lblPopust.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPopust.SizeF = New System.Drawing.SizeF(69.27087!, 34.0!)
        Me.lblPopust.StylePriority.UseBorders = False
        Me.lblPopust.StylePriority.UseFont = False
        Me.lblPopust.StylePriority.UseTextAlignment = False
        Me.lblPopust.Text = "lblPopust"
        Me.lblPopust.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCijena
        '
        Me.lblCijena.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblCijena.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCijena.LocationFloat = New DevExpress.Utils.PointFloat(470.75!, 10.00001!)
        Me.lblCijena.Name = "lblCijena"
        Me.lblCijena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCijena.SizeF = New System.Drawing.SizeF(94.27084!, 34.0!)
        Me.lblCijena.StylePriority.UseBorders = False
        Me.lblCijena.StylePriority.UseFont = False
        Me.lblCijena.StylePriority.UseTextAlignment = False
        Me.lblCijena.Text = "lblCijena"
        Me.lblCijena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblKolicina
        '
        Me.lblKolicina.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKolicina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKolicina.LocationFloat = New DevExpress.Utils.PointFloat(390.75!, 10.00001!)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKolicina.SizeF = New System.Drawing.SizeF(80.0!, 33.99999!)
        Me.lblKolicina.StylePriority.UseBorders = False
        Me.lblKolicina.StylePriority.UseFont = False
        Me.lblKolicina.StylePriority.UseTextAlignment = False
        Me.lblKolicina.Text = "lblKolicina"
        Me.lblKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(94.27084!, 10.00001!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(296.4791!, 33.99999!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSifra
        '
        Me.lblSifra.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 10.00001!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(94.27081!, 33.99999!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GHKasa
        '
        Me.GHKasa.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel11, Me.lblKasa, Me.XrLabel1})
        Me.GHKasa.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RMZ_POS_KASA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHKasa.HeightF = 18.0!
        Me.GHKasa.Level = 1
        Me.GHKasa.Name = "GHKasa"
        '
        'XrLabel11
        '
        Me.XrLabel11.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PrometSmjeneDT.Iznos")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(604.8125!, 0.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(142.1875!, 18.0!)
        Me.XrLabel11.StylePriority.UseBorderDashStyle = False
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.IgnoreNullValues = True
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel11.Summary = XrSummary3
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblKasa
        '
        Me.lblKasa.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblKasa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKasa.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblKasa.Name = "lblKasa"
        Me.lblKasa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKasa.SizeF = New System.Drawing.SizeF(56.77083!, 18.0!)
        Me.lblKasa.StylePriority.UseBorders = False
        Me.lblKasa.StylePriority.UseFont = False
        Me.lblKasa.Text = "lblKasa"
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PrometSmjeneDT.RMZ_POS_KASA")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(56.77083!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(548.0416!, 18.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
        '
        'GHGrupa
        '
        Me.GHGrupa.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel10, Me.fldKolicinaSum, Me.XrLabel2})
        Me.GHGrupa.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("AGP_NAZIV", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHGrupa.HeightF = 18.0!
        Me.GHGrupa.Name = "GHGrupa"
        '
        'XrLabel10
        '
        Me.XrLabel10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PrometSmjeneDT.Iznos")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(470.75!, 0.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(276.25!, 18.0!)
        Me.XrLabel10.StylePriority.UseBorderDashStyle = False
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.IgnoreNullValues = True
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel10.Summary = XrSummary4
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldKolicinaSum
        '
        Me.fldKolicinaSum.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldKolicinaSum.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldKolicinaSum.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PrometSmjeneDT.Kolicina")})
        Me.fldKolicinaSum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.fldKolicinaSum.LocationFloat = New DevExpress.Utils.PointFloat(365.2292!, 0.0!)
        Me.fldKolicinaSum.Name = "fldKolicinaSum"
        Me.fldKolicinaSum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicinaSum.SizeF = New System.Drawing.SizeF(105.5208!, 18.0!)
        Me.fldKolicinaSum.StylePriority.UseBorderDashStyle = False
        Me.fldKolicinaSum.StylePriority.UseBorders = False
        Me.fldKolicinaSum.StylePriority.UseFont = False
        Me.fldKolicinaSum.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.IgnoreNullValues = True
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldKolicinaSum.Summary = XrSummary5
        Me.fldKolicinaSum.Text = "fldKolicinaSum"
        Me.fldKolicinaSum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PrometSmjeneDT.AGP_NAZIV")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(355.2292!, 18.0!)
        Me.XrLabel2.StylePriority.UseBorderDashStyle = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'lblKategorije
        '
        Me.lblKategorije.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.lblKategorije.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 72.58333!)
        Me.lblKategorije.Multiline = True
        Me.lblKategorije.Name = "lblKategorije"
        Me.lblKategorije.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKategorije.SizeF = New System.Drawing.SizeF(352.4999!, 23.0!)
        Me.lblKategorije.StylePriority.UseFont = False
        Me.lblKategorije.Text = "lblKategorije"
        '
        'RMPrometSmjenePoArtReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageFooter, Me.ReportFooter, Me.PageHeader, Me.GHKasa, Me.GHGrupa})
        Me.DataMember = "PrometSmjeneDT"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "13.1"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSubTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSubTitle2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents GHKasa As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GHGrupa As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPopust As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldCijena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldKolicina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKasa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldKolicinaSum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIznos As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPopust As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCijena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKolicina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNacinPlacanja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRekapitulacijaPoreza As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKategorije As DevExpress.XtraReports.UI.XRLabel
End Class
