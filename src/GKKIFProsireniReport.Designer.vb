' Layout of GKKIFProsireniReport: the KIF layout of GKKUFKIFReport (same KUFKIF columns), with the
' recap of revenue and VAT (KIF against GK) and the revenue per account under the totals.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GKKIFProsireniReport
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
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel64 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel63 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel62 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel59 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel66 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel65 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel70 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel69 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel68 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel67 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPrihodi = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSestica = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupnoPrihodiGK = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupnoPrihodiKIF = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrihodiPoKontima = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPrihodiKonta = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.txtFirma4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.txtPDV = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupnoPDVKIF = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtF47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupnoPDVGK = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupno = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF09 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF08 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF07 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF06 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF05 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF04 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF03 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF02 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblF01 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel20, Me.XrLabel19, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.Detail.HeightF = 16.75!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F11", "{0:n2}")})
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(987.5!, 0.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(100.4585!, 16.75!)
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "XrLabel20"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel19.CanGrow = False
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F10", "{0:n2}")})
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(897.5!, 0.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(90.0!, 16.75!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "XrLabel19"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F09", "{0:n2}")})
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(807.4999!, 0.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(90.0!, 16.75!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "XrLabel18"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F08", "{0:n2}")})
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(717.5!, 0.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(90.0!, 16.75!)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "XrLabel17"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F07", "{0:n2}")})
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(627.5!, 0.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(90.0!, 16.75!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "XrLabel16"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F06", "{0:n2}")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(537.5!, 0.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(90.0!, 16.75!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "XrLabel15"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F05")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(401.0417!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(136.4583!, 16.75!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F04")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(216.6667!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(184.375!, 16.75!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.WordWrap = False
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F03", "{0:dd.MM.yyyy.}")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(67.70834!, 16.75!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F02")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(48.95833!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(100.0!, 16.75!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F01")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(48.95833!, 16.75!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtValuta, Me.txtPeriod, Me.txtFirma4, Me.txtFirma3, Me.txtFirma2, Me.txtFirma1, Me.XrLine3, Me.XrLine2, Me.XrLine1, Me.txtTitle})
        Me.ReportHeader.HeightF = 134.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtValuta
        '
        Me.txtValuta.CanGrow = False
        Me.txtValuta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtValuta.LocationFloat = New DevExpress.Utils.PointFloat(785.8749!, 112.0!)
        Me.txtValuta.Name = "txtValuta"
        Me.txtValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtValuta.SizeF = New System.Drawing.SizeF(303.125!, 15.74803!)
        Me.txtValuta.StylePriority.UseFont = False
        Me.txtValuta.StylePriority.UseTextAlignment = False
        Me.txtValuta.Text = "txtValuta"
        Me.txtValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtValuta.WordWrap = False
        '
        'txtPeriod
        '
        Me.txtPeriod.CanGrow = False
        Me.txtPeriod.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtPeriod.LocationFloat = New DevExpress.Utils.PointFloat(785.8749!, 84.375!)
        Me.txtPeriod.Name = "txtPeriod"
        Me.txtPeriod.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtPeriod.SizeF = New System.Drawing.SizeF(303.125!, 15.74803!)
        Me.txtPeriod.StylePriority.UseFont = False
        Me.txtPeriod.StylePriority.UseTextAlignment = False
        Me.txtPeriod.Text = "txtPeriod"
        Me.txtPeriod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtPeriod.WordWrap = False
        '
        'txtFirma4
        '
        Me.txtFirma4.CanGrow = False
        Me.txtFirma4.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.txtFirma4.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 112.0!)
        Me.txtFirma4.Name = "txtFirma4"
        Me.txtFirma4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtFirma4.SizeF = New System.Drawing.SizeF(303.125!, 15.99998!)
        Me.txtFirma4.StylePriority.UseFont = False
        Me.txtFirma4.StylePriority.UseTextAlignment = False
        Me.txtFirma4.Text = "txtFirma4"
        Me.txtFirma4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.txtFirma4.WordWrap = False
        '
        'txtFirma3
        '
        Me.txtFirma3.CanGrow = False
        Me.txtFirma3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFirma3.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 94.25198!)
        Me.txtFirma3.Name = "txtFirma3"
        Me.txtFirma3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtFirma3.SizeF = New System.Drawing.SizeF(303.125!, 15.74803!)
        Me.txtFirma3.StylePriority.UseFont = False
        Me.txtFirma3.StylePriority.UseTextAlignment = False
        Me.txtFirma3.Text = "txtFirma3"
        Me.txtFirma3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtFirma3.WordWrap = False
        '
        'txtFirma2
        '
        Me.txtFirma2.CanGrow = False
        Me.txtFirma2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFirma2.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 68.62698!)
        Me.txtFirma2.Name = "txtFirma2"
        Me.txtFirma2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtFirma2.SizeF = New System.Drawing.SizeF(303.125!, 15.74803!)
        Me.txtFirma2.StylePriority.UseFont = False
        Me.txtFirma2.StylePriority.UseTextAlignment = False
        Me.txtFirma2.Text = "txtFirma2"
        Me.txtFirma2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtFirma2.WordWrap = False
        '
        'txtFirma1
        '
        Me.txtFirma1.CanGrow = False
        Me.txtFirma1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFirma1.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 46.75198!)
        Me.txtFirma1.Name = "txtFirma1"
        Me.txtFirma1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtFirma1.SizeF = New System.Drawing.SizeF(303.125!, 15.74803!)
        Me.txtFirma1.StylePriority.UseFont = False
        Me.txtFirma1.StylePriority.UseTextAlignment = False
        Me.txtFirma1.Text = "txtFirma1"
        Me.txtFirma1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtFirma1.WordWrap = False
        '
        'XrLine3
        '
        Me.XrLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 110.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(303.125!, 2.0!)
        '
        'XrLine2
        '
        Me.XrLine2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 84.375!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(303.125!, 2.0!)
        '
        'XrLine1
        '
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 62.5!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(303.125!, 2.0!)
        '
        'txtTitle
        '
        Me.txtTitle.CanGrow = False
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(304.1666!, 28.74149!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtTitle.WordWrap = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblUkupnoPrihodiKIF, Me.txtPrihodi, Me.lblUkupnoPrihodiGK, Me.txtSestica, Me.lblPrihodiPoKontima, Me.txtPrihodiKonta, Me.txtPDV, Me.lblUkupnoPDVKIF, Me.txtF47, Me.lblUkupnoPDVGK, Me.lblUkupno, Me.XrLabel26, Me.XrLabel27, Me.XrLabel28, Me.XrLabel23, Me.XrLabel24, Me.XrLabel25})
        Me.ReportFooter.HeightF = 112.75!
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel64.Name = "XrLabel64"
        Me.XrLabel63.Name = "XrLabel63"
        Me.XrLabel62.Name = "XrLabel62"
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel66.Name = "XrLabel66"
        Me.XrLabel65.Name = "XrLabel65"
        Me.XrLabel70.Name = "XrLabel70"
        Me.XrLabel69.Name = "XrLabel69"
        Me.XrLabel68.Name = "XrLabel68"
        Me.XrLabel67.Name = "XrLabel67"
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblUkupnoPrihodiKIF
        '
        Me.lblUkupnoPrihodiKIF.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblUkupnoPrihodiKIF.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.75!)
        Me.lblUkupnoPrihodiKIF.Name = "lblUkupnoPrihodiKIF"
        Me.lblUkupnoPrihodiKIF.SizeF = New System.Drawing.SizeF(122.0836!, 14.0!)
        Me.lblUkupnoPrihodiKIF.StylePriority.UseFont = False
        Me.lblUkupnoPrihodiKIF.Text = "Ukupno prihodi KIF:"
        '
        'txtPrihodi
        '
        Me.txtPrihodi.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtPrihodi.LocationFloat = New DevExpress.Utils.PointFloat(169.7917!, 56.75!)
        Me.txtPrihodi.Name = "txtPrihodi"
        Me.txtPrihodi.SizeF = New System.Drawing.SizeF(218.333!, 14.0!)
        Me.txtPrihodi.StylePriority.UseFont = False
        Me.txtPrihodi.Text = "txtPrihodi"
        Me.txtPrihodi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtPrihodi.StylePriority.UseTextAlignment = False
        '
        'lblUkupnoPrihodiGK
        '
        Me.lblUkupnoPrihodiGK.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblUkupnoPrihodiGK.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 70.75!)
        Me.lblUkupnoPrihodiGK.Name = "lblUkupnoPrihodiGK"
        Me.lblUkupnoPrihodiGK.SizeF = New System.Drawing.SizeF(122.0836!, 14.0!)
        Me.lblUkupnoPrihodiGK.StylePriority.UseFont = False
        Me.lblUkupnoPrihodiGK.Text = "Ukupno prihodi GK:"
        '
        'txtSestica
        '
        Me.txtSestica.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtSestica.LocationFloat = New DevExpress.Utils.PointFloat(169.7917!, 70.75!)
        Me.txtSestica.Name = "txtSestica"
        Me.txtSestica.SizeF = New System.Drawing.SizeF(218.333!, 14.0!)
        Me.txtSestica.StylePriority.UseFont = False
        Me.txtSestica.Text = "txtSestica"
        Me.txtSestica.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtSestica.StylePriority.UseTextAlignment = False
        '
        'lblPrihodiPoKontima
        '
        Me.lblPrihodiPoKontima.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblPrihodiPoKontima.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 84.75!)
        Me.lblPrihodiPoKontima.Name = "lblPrihodiPoKontima"
        Me.lblPrihodiPoKontima.SizeF = New System.Drawing.SizeF(387.0!, 14.0!)
        Me.lblPrihodiPoKontima.StylePriority.UseFont = False
        Me.lblPrihodiPoKontima.Text = "Prihodi po kontima:"
        '
        'txtPrihodiKonta
        '
        Me.txtPrihodiKonta.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtPrihodiKonta.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 98.75!)
        Me.txtPrihodiKonta.Name = "txtPrihodiKonta"
        Me.txtPrihodiKonta.SizeF = New System.Drawing.SizeF(1000.0!, 14.0!)
        Me.txtPrihodiKonta.StylePriority.UseFont = False
        Me.txtPrihodiKonta.Font = New System.Drawing.Font("Courier New", 6.75!)
        Me.txtPrihodiKonta.CanGrow = True
        Me.txtPrihodiKonta.Multiline = True
        '
        'txtPDV
        '
        Me.txtPDV.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtPDV.CanGrow = False
        Me.txtPDV.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtPDV.LocationFloat = New DevExpress.Utils.PointFloat(169.7917!, 28.74998!)
        Me.txtPDV.Name = "txtPDV"
        Me.txtPDV.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtPDV.SizeF = New System.Drawing.SizeF(218.333!, 14.0!)
        Me.txtPDV.StylePriority.UseBorders = False
        Me.txtPDV.StylePriority.UseFont = False
        Me.txtPDV.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        Me.txtPDV.Summary = XrSummary1
        Me.txtPDV.Text = "txtPDV"
        Me.txtPDV.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblUkupnoPDVKIF
        '
        Me.lblUkupnoPDVKIF.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblUkupnoPDVKIF.CanGrow = False
        Me.lblUkupnoPDVKIF.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblUkupnoPDVKIF.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 28.74998!)
        Me.lblUkupnoPDVKIF.Name = "lblUkupnoPDVKIF"
        Me.lblUkupnoPDVKIF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupnoPDVKIF.SizeF = New System.Drawing.SizeF(122.0836!, 14.0!)
        Me.lblUkupnoPDVKIF.StylePriority.UseBorders = False
        Me.lblUkupnoPDVKIF.StylePriority.UseFont = False
        Me.lblUkupnoPDVKIF.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        Me.lblUkupnoPDVKIF.Summary = XrSummary2
        Me.lblUkupnoPDVKIF.Text = "Ukupno PDV KIF:"
        Me.lblUkupnoPDVKIF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtF47
        '
        Me.txtF47.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtF47.CanGrow = False
        Me.txtF47.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.txtF47.LocationFloat = New DevExpress.Utils.PointFloat(169.7917!, 42.74998!)
        Me.txtF47.Name = "txtF47"
        Me.txtF47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtF47.SizeF = New System.Drawing.SizeF(218.333!, 14.0!)
        Me.txtF47.StylePriority.UseBorders = False
        Me.txtF47.StylePriority.UseFont = False
        Me.txtF47.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        Me.txtF47.Summary = XrSummary3
        Me.txtF47.Text = "txtF47"
        Me.txtF47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblUkupnoPDVGK
        '
        Me.lblUkupnoPDVGK.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblUkupnoPDVGK.CanGrow = False
        Me.lblUkupnoPDVGK.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.lblUkupnoPDVGK.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 42.74998!)
        Me.lblUkupnoPDVGK.Name = "lblUkupnoPDVGK"
        Me.lblUkupnoPDVGK.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupnoPDVGK.SizeF = New System.Drawing.SizeF(122.0836!, 14.0!)
        Me.lblUkupnoPDVGK.StylePriority.UseBorders = False
        Me.lblUkupnoPDVGK.StylePriority.UseFont = False
        Me.lblUkupnoPDVGK.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        Me.lblUkupnoPDVGK.Summary = XrSummary4
        Me.lblUkupnoPDVGK.Text = "Ukupno PDV GK:"
        Me.lblUkupnoPDVGK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblUkupno
        '
        Me.lblUkupno.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblUkupno.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblUkupno.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupno.SizeF = New System.Drawing.SizeF(537.4999!, 16.75!)
        Me.lblUkupno.StylePriority.UseBorders = False
        Me.lblUkupno.StylePriority.UseFont = False
        Me.lblUkupno.StylePriority.UseTextAlignment = False
        Me.lblUkupno.Text = "lblUkupno"
        Me.lblUkupno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblUkupno.WordWrap = False
        '
        'XrLabel26
        '
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F09")})
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(807.4999!, 0.0!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(90.0!, 16.75!)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel26.Summary = XrSummary5
        Me.XrLabel26.Text = "XrLabel18"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel27
        '
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F10")})
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(897.5002!, 0.0!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(90.0!, 16.75!)
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel27.Summary = XrSummary6
        Me.XrLabel27.Text = "XrLabel19"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel28
        '
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F11")})
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(987.5!, 0.0!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(100.4585!, 16.75!)
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel28.Summary = XrSummary7
        Me.XrLabel28.Text = "XrLabel20"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel23
        '
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F06")})
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(537.4999!, 0.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(90.0!, 16.75!)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel23.Summary = XrSummary8
        Me.XrLabel23.Text = "XrLabel15"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F07")})
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(627.4999!, 0.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(90.0!, 16.75!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:n2}"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel24.Summary = XrSummary9
        Me.XrLabel24.Text = "XrLabel16"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F08")})
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(717.4999!, 0.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(90.0!, 16.75!)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:n2}"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel25.Summary = XrSummary10
        Me.XrLabel25.Text = "XrLabel17"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel22, Me.XrLabel21, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.lblF11, Me.lblF10, Me.lblF09, Me.lblF08, Me.lblF07, Me.lblF06, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.lblF05, Me.lblF04, Me.lblF03, Me.lblF02, Me.lblF01})
        Me.PageHeader.HeightF = 87.12502!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel22
        '
        Me.XrLabel22.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel22.CanGrow = False
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(987.5!, 67.00001!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(100.4585!, 20.12501!)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "11."
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel22.WordWrap = False
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel21.CanGrow = False
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(897.5002!, 67.00001!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(89.99994!, 20.12501!)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "10."
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel21.WordWrap = False
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(807.4999!, 67.00001!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(89.99994!, 20.12501!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "9."
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel9.WordWrap = False
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(717.5!, 67.00001!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(89.99994!, 20.12501!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "8."
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel8.WordWrap = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(627.5!, 67.00001!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(89.99994!, 20.12501!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "7."
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel7.WordWrap = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(537.5!, 67.00001!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(89.99994!, 20.12501!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "6."
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel6.WordWrap = False
        '
        'lblF11
        '
        Me.lblF11.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblF11.CanGrow = False
        Me.lblF11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblF11.LocationFloat = New DevExpress.Utils.PointFloat(987.5!, 0.0!)
        Me.lblF11.Multiline = True
        Me.lblF11.Name = "lblF11"
        Me.lblF11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF11.SizeF = New System.Drawing.SizeF(100.4585!, 67.00001!)
        Me.lblF11.StylePriority.UseBorders = False
        Me.lblF11.StylePriority.UseFont = False
        Me.lblF11.StylePriority.UseTextAlignment = False
        Me.lblF11.Text = "lblF11"
        Me.lblF11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF10
        '
        Me.lblF10.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblF10.CanGrow = False
        Me.lblF10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblF10.LocationFloat = New DevExpress.Utils.PointFloat(897.5001!, 0.0!)
        Me.lblF10.Multiline = True
        Me.lblF10.Name = "lblF10"
        Me.lblF10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF10.SizeF = New System.Drawing.SizeF(90.0!, 67.00001!)
        Me.lblF10.StylePriority.UseBorders = False
        Me.lblF10.StylePriority.UseFont = False
        Me.lblF10.StylePriority.UseTextAlignment = False
        Me.lblF10.Text = "lblF10"
        Me.lblF10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF09
        '
        Me.lblF09.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblF09.CanGrow = False
        Me.lblF09.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblF09.LocationFloat = New DevExpress.Utils.PointFloat(807.4999!, 0.0!)
        Me.lblF09.Multiline = True
        Me.lblF09.Name = "lblF09"
        Me.lblF09.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF09.SizeF = New System.Drawing.SizeF(90.0!, 67.00001!)
        Me.lblF09.StylePriority.UseBorders = False
        Me.lblF09.StylePriority.UseFont = False
        Me.lblF09.StylePriority.UseTextAlignment = False
        Me.lblF09.Text = "lblF09"
        Me.lblF09.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF08
        '
        Me.lblF08.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblF08.CanGrow = False
        Me.lblF08.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblF08.LocationFloat = New DevExpress.Utils.PointFloat(717.4999!, 0.0!)
        Me.lblF08.Multiline = True
        Me.lblF08.Name = "lblF08"
        Me.lblF08.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF08.SizeF = New System.Drawing.SizeF(90.0!, 67.00001!)
        Me.lblF08.StylePriority.UseBorders = False
        Me.lblF08.StylePriority.UseFont = False
        Me.lblF08.StylePriority.UseTextAlignment = False
        Me.lblF08.Text = "lblF08"
        Me.lblF08.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF07
        '
        Me.lblF07.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblF07.CanGrow = False
        Me.lblF07.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblF07.LocationFloat = New DevExpress.Utils.PointFloat(627.4999!, 0.0!)
        Me.lblF07.Multiline = True
        Me.lblF07.Name = "lblF07"
        Me.lblF07.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF07.SizeF = New System.Drawing.SizeF(90.0!, 67.00001!)
        Me.lblF07.StylePriority.UseBorders = False
        Me.lblF07.StylePriority.UseFont = False
        Me.lblF07.StylePriority.UseTextAlignment = False
        Me.lblF07.Text = "lblF07"
        Me.lblF07.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF06
        '
        Me.lblF06.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblF06.CanGrow = False
        Me.lblF06.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblF06.LocationFloat = New DevExpress.Utils.PointFloat(537.5!, 0.0!)
        Me.lblF06.Multiline = True
        Me.lblF06.Name = "lblF06"
        Me.lblF06.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF06.SizeF = New System.Drawing.SizeF(90.0!, 67.00001!)
        Me.lblF06.StylePriority.UseBorders = False
        Me.lblF06.StylePriority.UseFont = False
        Me.lblF06.StylePriority.UseTextAlignment = False
        Me.lblF06.Text = "lblF06"
        Me.lblF06.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel14.CanGrow = False
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(401.0417!, 67.00001!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(136.4583!, 20.12501!)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "5."
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel14.WordWrap = False
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(216.6667!, 67.00001!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(184.375!, 20.12501!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "4."
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel13.WordWrap = False
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 67.00001!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(67.70836!, 20.12501!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "3."
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel12.WordWrap = False
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(48.95833!, 67.00001!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(100.0!, 20.12501!)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "2."
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel11.WordWrap = False
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 67.00001!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(48.95833!, 20.12501!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "1."
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel10.WordWrap = False
        '
        'lblF05
        '
        Me.lblF05.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblF05.CanGrow = False
        Me.lblF05.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblF05.LocationFloat = New DevExpress.Utils.PointFloat(401.0417!, 0.0!)
        Me.lblF05.Multiline = True
        Me.lblF05.Name = "lblF05"
        Me.lblF05.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF05.SizeF = New System.Drawing.SizeF(136.4583!, 67.00001!)
        Me.lblF05.StylePriority.UseBorders = False
        Me.lblF05.StylePriority.UseFont = False
        Me.lblF05.StylePriority.UseTextAlignment = False
        Me.lblF05.Text = "lblF05"
        Me.lblF05.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF04
        '
        Me.lblF04.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblF04.CanGrow = False
        Me.lblF04.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblF04.LocationFloat = New DevExpress.Utils.PointFloat(216.6667!, 0.0!)
        Me.lblF04.Multiline = True
        Me.lblF04.Name = "lblF04"
        Me.lblF04.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF04.SizeF = New System.Drawing.SizeF(184.375!, 67.00001!)
        Me.lblF04.StylePriority.UseBorders = False
        Me.lblF04.StylePriority.UseFont = False
        Me.lblF04.StylePriority.UseTextAlignment = False
        Me.lblF04.Text = "lblF04"
        Me.lblF04.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF03
        '
        Me.lblF03.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblF03.CanGrow = False
        Me.lblF03.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblF03.LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 0.0!)
        Me.lblF03.Multiline = True
        Me.lblF03.Name = "lblF03"
        Me.lblF03.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF03.SizeF = New System.Drawing.SizeF(67.70836!, 67.00001!)
        Me.lblF03.StylePriority.UseBorders = False
        Me.lblF03.StylePriority.UseFont = False
        Me.lblF03.StylePriority.UseTextAlignment = False
        Me.lblF03.Text = "lblF03"
        Me.lblF03.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF02
        '
        Me.lblF02.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblF02.CanGrow = False
        Me.lblF02.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblF02.LocationFloat = New DevExpress.Utils.PointFloat(48.95833!, 0.0!)
        Me.lblF02.Multiline = True
        Me.lblF02.Name = "lblF02"
        Me.lblF02.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF02.SizeF = New System.Drawing.SizeF(100.0!, 67.00001!)
        Me.lblF02.StylePriority.UseBorders = False
        Me.lblF02.StylePriority.UseFont = False
        Me.lblF02.StylePriority.UseTextAlignment = False
        Me.lblF02.Text = "lblF02"
        Me.lblF02.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblF01
        '
        Me.lblF01.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblF01.CanGrow = False
        Me.lblF01.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblF01.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblF01.Name = "lblF01"
        Me.lblF01.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblF01.SizeF = New System.Drawing.SizeF(48.95833!, 67.00001!)
        Me.lblF01.StylePriority.UseBorders = False
        Me.lblF01.StylePriority.UseFont = False
        Me.lblF01.StylePriority.UseTextAlignment = False
        Me.lblF01.Text = "lblF01"
        Me.lblF01.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtCopyRight, Me.XrLine4})
        Me.PageFooter.HeightF = 24.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(987.9586!, 2.000046!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(99.99997!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.999982!)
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
        Me.XrLine4.SizeF = New System.Drawing.SizeF(1087.958!, 2.0!)
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel33, Me.XrLabel34, Me.XrLabel35, Me.XrLabel30, Me.XrLabel31, Me.XrLabel32, Me.XrLabel29})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("MJESEC", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 20.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLabel33
        '
        Me.XrLabel33.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F09")})
        Me.XrLabel33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(807.4999!, 0.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(90.0!, 19.99998!)
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:n2}"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel33.Summary = XrSummary11
        Me.XrLabel33.Text = "XrLabel18"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel34
        '
        Me.XrLabel34.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F10")})
        Me.XrLabel34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(897.4996!, 0.0!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(90.0!, 19.99998!)
        Me.XrLabel34.StylePriority.UseBorders = False
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        XrSummary12.FormatString = "{0:n2}"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel34.Summary = XrSummary12
        Me.XrLabel34.Text = "XrLabel19"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel35
        '
        Me.XrLabel35.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F11")})
        Me.XrLabel35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(987.4996!, 0.0!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(100.4586!, 19.99998!)
        Me.XrLabel35.StylePriority.UseBorders = False
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        XrSummary13.FormatString = "{0:n2}"
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel35.Summary = XrSummary13
        Me.XrLabel35.Text = "XrLabel20"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel30
        '
        Me.XrLabel30.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F06")})
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(537.5!, 0.0!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(90.0!, 19.99998!)
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        XrSummary14.FormatString = "{0:n2}"
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel30.Summary = XrSummary14
        Me.XrLabel30.Text = "XrLabel15"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel31
        '
        Me.XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F07")})
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(627.4999!, 0.0!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(90.0!, 19.99998!)
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        XrSummary15.FormatString = "{0:n2}"
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel31.Summary = XrSummary15
        Me.XrLabel31.Text = "XrLabel16"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel32
        '
        Me.XrLabel32.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.F08")})
        Me.XrLabel32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(717.4999!, 0.0!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(90.0!, 19.99998!)
        Me.XrLabel32.StylePriority.UseBorders = False
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        XrSummary16.FormatString = "{0:n2}"
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel32.Summary = XrSummary16
        Me.XrLabel32.Text = "XrLabel17"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel29
        '
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "KUFKIF.MJESEC")})
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 0.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(536.4582!, 20.0!)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "XrLabel29"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'GKKIFProsireniReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.PageHeader, Me.PageFooter, Me.GroupHeader1})
        Me.DataMember = "KUFKIF"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "15.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF05 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF04 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF03 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF02 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF09 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF08 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF07 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF06 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
End Class
