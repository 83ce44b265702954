<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnalizaRizikaReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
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
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary30 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary32 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary33 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DS_Reports1 = New LineWin.DS_Reports()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblObrJed = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNeto = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorezPos = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDospjeloPreko30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDospjelo121 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDospjelo91 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDospjelo61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDospjelo31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDospjelo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNedospjelo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupnoNezatvoreno = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOsigurano = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNeosigurano = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPartner = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSubTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.fldP1_Dospjelo121 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldP1_Dospjelo91 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldP1_Dospjelo61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldP1_Dospjelo31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldP1_Dospjelo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldP1_Nedospjelo = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldP1_UkupnoNezatvoreno = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldP1_Osigurano = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldP1_Neosigurano = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldP1_DospjeloPreko30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrethodniMjesec = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldP1_Neto = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupno = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUkupnoNeztvorenoR = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUkupnoNeztvorenoG = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel37, Me.XrLabel26, Me.XrLine3, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3})
        Me.Detail.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Detail.HeightF = 19.79167!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel37
        '
        Me.XrLabel37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.OBRJED")})
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(191.6666!, 1.999982!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(47.91644!, 17.79167!)
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.Text = "XrLabel37"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel26
        '
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.001667!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(191.6666!, 17.79!)
        Me.XrLabel26.Text = "[Partner]-[PartnerNaziv]"
        '
        'XrLine3
        '
        Me.XrLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1089.0!, 2.0!)
        '
        'XrLabel14
        '
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Neto", "{0:n2}")})
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(1019.208!, 1.999998!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(69.79175!, 17.79167!)
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "XrLabel14"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel13
        '
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.PorezPos", "{0:n0}")})
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(957.2921!, 1.999982!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(61.91602!, 17.79167!)
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "XrLabel13"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel12
        '
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.DospjeloPreko30", "{0:n2}")})
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(887.5004!, 1.999998!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "XrLabel12"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel11
        '
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo121", "{0:n2}")})
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(817.7086!, 1.999998!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(69.79175!, 17.79167!)
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel10
        '
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo91", "{0:n2}")})
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(747.9169!, 1.999998!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel9
        '
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo61", "{0:n2}")})
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(678.1251!, 1.999998!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel8
        '
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo31", "{0:n2}")})
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(608.3334!, 1.999998!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "XrLabel8"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo1", "{0:n2}")})
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(538.5417!, 1.999998!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel6
        '
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Nedospjelo", "{0:n2}")})
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(467.7083!, 1.999998!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(70.8334!, 17.79167!)
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel5
        '
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.UkupnoNezatvoreno", "{0:n2}")})
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(391.6667!, 1.999998!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(76.04166!, 17.79167!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Osigurano", "{0:n2}")})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(315.625!, 1.999998!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(76.04166!, 17.79167!)
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Neosigurano", "{0:n2}")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(239.5834!, 1.999998!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(76.04166!, 17.79167!)
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        'DS_Reports1
        '
        Me.DS_Reports1.DataSetName = "DS_Reports"
        Me.DS_Reports1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblObrJed, Me.lblNeto, Me.lblPorezPos, Me.lblDospjeloPreko30, Me.lblDospjelo121, Me.lblDospjelo91, Me.lblDospjelo61, Me.lblDospjelo31, Me.lblDospjelo1, Me.lblNedospjelo, Me.lblUkupnoNezatvoreno, Me.lblOsigurano, Me.lblNeosigurano, Me.lblPartner})
        Me.PageHeader.HeightF = 35.04163!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblObrJed
        '
        Me.lblObrJed.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblObrJed.CanGrow = False
        Me.lblObrJed.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblObrJed.LocationFloat = New DevExpress.Utils.PointFloat(180.2083!, 0.0!)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblObrJed.SizeF = New System.Drawing.SizeF(59.37511!, 35.04163!)
        Me.lblObrJed.StylePriority.UseBorders = False
        Me.lblObrJed.StylePriority.UseFont = False
        Me.lblObrJed.StylePriority.UseTextAlignment = False
        Me.lblObrJed.Text = "lblObrJed"
        Me.lblObrJed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblNeto
        '
        Me.lblNeto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNeto.CanGrow = False
        Me.lblNeto.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblNeto.LocationFloat = New DevExpress.Utils.PointFloat(1019.208!, 0.0!)
        Me.lblNeto.Name = "lblNeto"
        Me.lblNeto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNeto.SizeF = New System.Drawing.SizeF(69.7915!, 35.04163!)
        Me.lblNeto.StylePriority.UseBorders = False
        Me.lblNeto.StylePriority.UseFont = False
        Me.lblNeto.StylePriority.UseTextAlignment = False
        Me.lblNeto.Text = "lblNeto"
        Me.lblNeto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPorezPos
        '
        Me.lblPorezPos.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPorezPos.CanGrow = False
        Me.lblPorezPos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblPorezPos.LocationFloat = New DevExpress.Utils.PointFloat(957.2921!, 0.0!)
        Me.lblPorezPos.Name = "lblPorezPos"
        Me.lblPorezPos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPorezPos.SizeF = New System.Drawing.SizeF(61.91602!, 35.04163!)
        Me.lblPorezPos.StylePriority.UseBorders = False
        Me.lblPorezPos.StylePriority.UseFont = False
        Me.lblPorezPos.StylePriority.UseTextAlignment = False
        Me.lblPorezPos.Text = "lblPorezPos"
        Me.lblPorezPos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDospjeloPreko30
        '
        Me.lblDospjeloPreko30.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDospjeloPreko30.CanGrow = False
        Me.lblDospjeloPreko30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDospjeloPreko30.LocationFloat = New DevExpress.Utils.PointFloat(887.5005!, 0.0!)
        Me.lblDospjeloPreko30.Name = "lblDospjeloPreko30"
        Me.lblDospjeloPreko30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDospjeloPreko30.SizeF = New System.Drawing.SizeF(69.79163!, 35.04163!)
        Me.lblDospjeloPreko30.StylePriority.UseBorders = False
        Me.lblDospjeloPreko30.StylePriority.UseFont = False
        Me.lblDospjeloPreko30.StylePriority.UseTextAlignment = False
        Me.lblDospjeloPreko30.Text = "lblDospjeloPreko30"
        Me.lblDospjeloPreko30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDospjelo121
        '
        Me.lblDospjelo121.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDospjelo121.CanGrow = False
        Me.lblDospjelo121.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDospjelo121.LocationFloat = New DevExpress.Utils.PointFloat(817.7089!, 0.0!)
        Me.lblDospjelo121.Name = "lblDospjelo121"
        Me.lblDospjelo121.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDospjelo121.SizeF = New System.Drawing.SizeF(69.79163!, 35.04163!)
        Me.lblDospjelo121.StylePriority.UseBorders = False
        Me.lblDospjelo121.StylePriority.UseFont = False
        Me.lblDospjelo121.StylePriority.UseTextAlignment = False
        Me.lblDospjelo121.Text = "lblDospjelo121"
        Me.lblDospjelo121.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDospjelo91
        '
        Me.lblDospjelo91.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDospjelo91.CanGrow = False
        Me.lblDospjelo91.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDospjelo91.LocationFloat = New DevExpress.Utils.PointFloat(747.9166!, 0.0!)
        Me.lblDospjelo91.Name = "lblDospjelo91"
        Me.lblDospjelo91.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDospjelo91.SizeF = New System.Drawing.SizeF(69.79163!, 35.04163!)
        Me.lblDospjelo91.StylePriority.UseBorders = False
        Me.lblDospjelo91.StylePriority.UseFont = False
        Me.lblDospjelo91.StylePriority.UseTextAlignment = False
        Me.lblDospjelo91.Text = "lblDospjelo91"
        Me.lblDospjelo91.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDospjelo61
        '
        Me.lblDospjelo61.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDospjelo61.CanGrow = False
        Me.lblDospjelo61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDospjelo61.LocationFloat = New DevExpress.Utils.PointFloat(678.1249!, 0.0!)
        Me.lblDospjelo61.Name = "lblDospjelo61"
        Me.lblDospjelo61.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDospjelo61.SizeF = New System.Drawing.SizeF(69.79163!, 35.04163!)
        Me.lblDospjelo61.StylePriority.UseBorders = False
        Me.lblDospjelo61.StylePriority.UseFont = False
        Me.lblDospjelo61.StylePriority.UseTextAlignment = False
        Me.lblDospjelo61.Text = "lblDospjelo61"
        Me.lblDospjelo61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDospjelo31
        '
        Me.lblDospjelo31.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDospjelo31.CanGrow = False
        Me.lblDospjelo31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDospjelo31.LocationFloat = New DevExpress.Utils.PointFloat(608.3337!, 0.0!)
        Me.lblDospjelo31.Name = "lblDospjelo31"
        Me.lblDospjelo31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDospjelo31.SizeF = New System.Drawing.SizeF(69.79163!, 35.04163!)
        Me.lblDospjelo31.StylePriority.UseBorders = False
        Me.lblDospjelo31.StylePriority.UseFont = False
        Me.lblDospjelo31.StylePriority.UseTextAlignment = False
        Me.lblDospjelo31.Text = "lblDospjelo31"
        Me.lblDospjelo31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDospjelo1
        '
        Me.lblDospjelo1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDospjelo1.CanGrow = False
        Me.lblDospjelo1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblDospjelo1.LocationFloat = New DevExpress.Utils.PointFloat(538.542!, 0.0!)
        Me.lblDospjelo1.Name = "lblDospjelo1"
        Me.lblDospjelo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDospjelo1.SizeF = New System.Drawing.SizeF(69.79163!, 35.04163!)
        Me.lblDospjelo1.StylePriority.UseBorders = False
        Me.lblDospjelo1.StylePriority.UseFont = False
        Me.lblDospjelo1.StylePriority.UseTextAlignment = False
        Me.lblDospjelo1.Text = "lblDospjelo1"
        Me.lblDospjelo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNedospjelo
        '
        Me.lblNedospjelo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNedospjelo.CanGrow = False
        Me.lblNedospjelo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblNedospjelo.LocationFloat = New DevExpress.Utils.PointFloat(467.7086!, 0.0!)
        Me.lblNedospjelo.Name = "lblNedospjelo"
        Me.lblNedospjelo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNedospjelo.SizeF = New System.Drawing.SizeF(70.8334!, 35.04163!)
        Me.lblNedospjelo.StylePriority.UseBorders = False
        Me.lblNedospjelo.StylePriority.UseFont = False
        Me.lblNedospjelo.StylePriority.UseTextAlignment = False
        Me.lblNedospjelo.Text = "lblNedospjelo"
        Me.lblNedospjelo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblUkupnoNezatvoreno
        '
        Me.lblUkupnoNezatvoreno.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUkupnoNezatvoreno.CanGrow = False
        Me.lblUkupnoNezatvoreno.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblUkupnoNezatvoreno.LocationFloat = New DevExpress.Utils.PointFloat(391.6669!, 0.0!)
        Me.lblUkupnoNezatvoreno.Name = "lblUkupnoNezatvoreno"
        Me.lblUkupnoNezatvoreno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupnoNezatvoreno.SizeF = New System.Drawing.SizeF(76.04161!, 35.04163!)
        Me.lblUkupnoNezatvoreno.StylePriority.UseBorders = False
        Me.lblUkupnoNezatvoreno.StylePriority.UseFont = False
        Me.lblUkupnoNezatvoreno.StylePriority.UseTextAlignment = False
        Me.lblUkupnoNezatvoreno.Text = "lblUkupnoNezatvoreno"
        Me.lblUkupnoNezatvoreno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblOsigurano
        '
        Me.lblOsigurano.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblOsigurano.CanGrow = False
        Me.lblOsigurano.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblOsigurano.LocationFloat = New DevExpress.Utils.PointFloat(315.6252!, 0.0!)
        Me.lblOsigurano.Name = "lblOsigurano"
        Me.lblOsigurano.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOsigurano.SizeF = New System.Drawing.SizeF(76.04161!, 35.04163!)
        Me.lblOsigurano.StylePriority.UseBorders = False
        Me.lblOsigurano.StylePriority.UseFont = False
        Me.lblOsigurano.StylePriority.UseTextAlignment = False
        Me.lblOsigurano.Text = "lblOsigurano"
        Me.lblOsigurano.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNeosigurano
        '
        Me.lblNeosigurano.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNeosigurano.CanGrow = False
        Me.lblNeosigurano.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblNeosigurano.LocationFloat = New DevExpress.Utils.PointFloat(239.5835!, 0.0!)
        Me.lblNeosigurano.Name = "lblNeosigurano"
        Me.lblNeosigurano.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNeosigurano.SizeF = New System.Drawing.SizeF(76.04161!, 35.04163!)
        Me.lblNeosigurano.StylePriority.UseBorders = False
        Me.lblNeosigurano.StylePriority.UseFont = False
        Me.lblNeosigurano.StylePriority.UseTextAlignment = False
        Me.lblNeosigurano.Text = "lblNeosigurano"
        Me.lblNeosigurano.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPartner
        '
        Me.lblPartner.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPartner.CanGrow = False
        Me.lblPartner.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblPartner.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPartner.SizeF = New System.Drawing.SizeF(180.208!, 35.04163!)
        Me.lblPartner.StylePriority.UseBorders = False
        Me.lblPartner.StylePriority.UseFont = False
        Me.lblPartner.StylePriority.UseTextAlignment = False
        Me.lblPartner.Text = "lblPartner"
        Me.lblPartner.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtMojaFirma, Me.txtSubTitle, Me.txtTitle})
        Me.ReportHeader.HeightF = 98.95834!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
            Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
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
        'txtSubTitle
        '
        Me.txtSubTitle.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.txtSubTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 65.58336!)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle.SizeF = New System.Drawing.SizeF(1089.0!, 23.37498!)
        Me.txtSubTitle.StylePriority.UseFont = False
        Me.txtSubTitle.StylePriority.UseTextAlignment = False
        Me.txtSubTitle.Text = "txtSubTitle"
        Me.txtSubTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 32.83339!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(1089.0!, 32.74998!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldP1_Dospjelo121, Me.fldP1_Dospjelo91, Me.fldP1_Dospjelo61, Me.fldP1_Dospjelo31, Me.fldP1_Dospjelo1, Me.fldP1_Nedospjelo, Me.fldP1_UkupnoNezatvoreno, Me.fldP1_Osigurano, Me.fldP1_Neosigurano, Me.fldP1_DospjeloPreko30, Me.lblPrethodniMjesec, Me.fldP1_Neto, Me.lblUkupno, Me.XrLabel22, Me.XrLabel21, Me.XrLabel23, Me.XrLabel25, Me.XrLabel24, Me.XrLabel20, Me.XrLabel16, Me.XrLabel15, Me.fldUkupnoNeztvorenoR, Me.XrLabel19, Me.XrLabel18, Me.XrLine2})
        Me.ReportFooter.HeightF = 55.20833!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'fldP1_Dospjelo121
        '
        Me.fldP1_Dospjelo121.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldP1_Dospjelo121.LocationFloat = New DevExpress.Utils.PointFloat(817.7082!, 25.33334!)
        Me.fldP1_Dospjelo121.Name = "fldP1_Dospjelo121"
        Me.fldP1_Dospjelo121.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldP1_Dospjelo121.SizeF = New System.Drawing.SizeF(69.79181!, 17.79167!)
        Me.fldP1_Dospjelo121.StylePriority.UseFont = False
        Me.fldP1_Dospjelo121.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        Me.fldP1_Dospjelo121.Summary = XrSummary1
        Me.fldP1_Dospjelo121.Text = "fldP1_Dospjelo121"
        Me.fldP1_Dospjelo121.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldP1_Dospjelo91
        '
        Me.fldP1_Dospjelo91.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldP1_Dospjelo91.LocationFloat = New DevExpress.Utils.PointFloat(747.9166!, 25.33334!)
        Me.fldP1_Dospjelo91.Name = "fldP1_Dospjelo91"
        Me.fldP1_Dospjelo91.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldP1_Dospjelo91.SizeF = New System.Drawing.SizeF(69.79181!, 17.79167!)
        Me.fldP1_Dospjelo91.StylePriority.UseFont = False
        Me.fldP1_Dospjelo91.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        Me.fldP1_Dospjelo91.Summary = XrSummary2
        Me.fldP1_Dospjelo91.Text = "fldP1_Dospjelo91"
        Me.fldP1_Dospjelo91.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldP1_Dospjelo61
        '
        Me.fldP1_Dospjelo61.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldP1_Dospjelo61.LocationFloat = New DevExpress.Utils.PointFloat(678.1248!, 25.33334!)
        Me.fldP1_Dospjelo61.Name = "fldP1_Dospjelo61"
        Me.fldP1_Dospjelo61.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldP1_Dospjelo61.SizeF = New System.Drawing.SizeF(69.79181!, 17.79167!)
        Me.fldP1_Dospjelo61.StylePriority.UseFont = False
        Me.fldP1_Dospjelo61.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        Me.fldP1_Dospjelo61.Summary = XrSummary3
        Me.fldP1_Dospjelo61.Text = "fldP1_Dospjelo61"
        Me.fldP1_Dospjelo61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldP1_Dospjelo31
        '
        Me.fldP1_Dospjelo31.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldP1_Dospjelo31.LocationFloat = New DevExpress.Utils.PointFloat(608.3331!, 25.33334!)
        Me.fldP1_Dospjelo31.Name = "fldP1_Dospjelo31"
        Me.fldP1_Dospjelo31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldP1_Dospjelo31.SizeF = New System.Drawing.SizeF(69.79181!, 17.79167!)
        Me.fldP1_Dospjelo31.StylePriority.UseFont = False
        Me.fldP1_Dospjelo31.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        Me.fldP1_Dospjelo31.Summary = XrSummary4
        Me.fldP1_Dospjelo31.Text = "fldP1_Dospjelo31"
        Me.fldP1_Dospjelo31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldP1_Dospjelo1
        '
        Me.fldP1_Dospjelo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldP1_Dospjelo1.LocationFloat = New DevExpress.Utils.PointFloat(538.5415!, 25.33334!)
        Me.fldP1_Dospjelo1.Name = "fldP1_Dospjelo1"
        Me.fldP1_Dospjelo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldP1_Dospjelo1.SizeF = New System.Drawing.SizeF(69.79181!, 17.79167!)
        Me.fldP1_Dospjelo1.StylePriority.UseFont = False
        Me.fldP1_Dospjelo1.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        Me.fldP1_Dospjelo1.Summary = XrSummary5
        Me.fldP1_Dospjelo1.Text = "fldP1_Dospjelo1"
        Me.fldP1_Dospjelo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldP1_Nedospjelo
        '
        Me.fldP1_Nedospjelo.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldP1_Nedospjelo.LocationFloat = New DevExpress.Utils.PointFloat(467.7084!, 25.33334!)
        Me.fldP1_Nedospjelo.Name = "fldP1_Nedospjelo"
        Me.fldP1_Nedospjelo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldP1_Nedospjelo.SizeF = New System.Drawing.SizeF(70.8331!, 17.79167!)
        Me.fldP1_Nedospjelo.StylePriority.UseFont = False
        Me.fldP1_Nedospjelo.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        Me.fldP1_Nedospjelo.Summary = XrSummary6
        Me.fldP1_Nedospjelo.Text = "fldP1_Nedospjelo"
        Me.fldP1_Nedospjelo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldP1_UkupnoNezatvoreno
        '
        Me.fldP1_UkupnoNezatvoreno.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldP1_UkupnoNezatvoreno.LocationFloat = New DevExpress.Utils.PointFloat(391.6669!, 25.33334!)
        Me.fldP1_UkupnoNezatvoreno.Name = "fldP1_UkupnoNezatvoreno"
        Me.fldP1_UkupnoNezatvoreno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldP1_UkupnoNezatvoreno.SizeF = New System.Drawing.SizeF(76.04143!, 17.79167!)
        Me.fldP1_UkupnoNezatvoreno.StylePriority.UseFont = False
        Me.fldP1_UkupnoNezatvoreno.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        Me.fldP1_UkupnoNezatvoreno.Summary = XrSummary7
        Me.fldP1_UkupnoNezatvoreno.Text = "fldP1_UkupnoNezatvoreno"
        Me.fldP1_UkupnoNezatvoreno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldP1_Osigurano
        '
        Me.fldP1_Osigurano.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldP1_Osigurano.LocationFloat = New DevExpress.Utils.PointFloat(315.6252!, 25.33334!)
        Me.fldP1_Osigurano.Name = "fldP1_Osigurano"
        Me.fldP1_Osigurano.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldP1_Osigurano.SizeF = New System.Drawing.SizeF(76.04143!, 17.79167!)
        Me.fldP1_Osigurano.StylePriority.UseFont = False
        Me.fldP1_Osigurano.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        Me.fldP1_Osigurano.Summary = XrSummary8
        Me.fldP1_Osigurano.Text = "fldP1_Osigurano"
        Me.fldP1_Osigurano.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldP1_Neosigurano
        '
        Me.fldP1_Neosigurano.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldP1_Neosigurano.LocationFloat = New DevExpress.Utils.PointFloat(239.5833!, 25.33334!)
        Me.fldP1_Neosigurano.Name = "fldP1_Neosigurano"
        Me.fldP1_Neosigurano.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldP1_Neosigurano.SizeF = New System.Drawing.SizeF(76.04143!, 17.79167!)
        Me.fldP1_Neosigurano.StylePriority.UseFont = False
        Me.fldP1_Neosigurano.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:n2}"
        Me.fldP1_Neosigurano.Summary = XrSummary9
        Me.fldP1_Neosigurano.Text = "fldP1_Neosigurano"
        Me.fldP1_Neosigurano.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldP1_DospjeloPreko30
        '
        Me.fldP1_DospjeloPreko30.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldP1_DospjeloPreko30.LocationFloat = New DevExpress.Utils.PointFloat(887.5001!, 25.33334!)
        Me.fldP1_DospjeloPreko30.Name = "fldP1_DospjeloPreko30"
        Me.fldP1_DospjeloPreko30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldP1_DospjeloPreko30.SizeF = New System.Drawing.SizeF(69.7915!, 17.79167!)
        Me.fldP1_DospjeloPreko30.StylePriority.UseFont = False
        Me.fldP1_DospjeloPreko30.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:n2}"
        Me.fldP1_DospjeloPreko30.Summary = XrSummary10
        Me.fldP1_DospjeloPreko30.Text = "fldP1_DospjeloPreko30"
        Me.fldP1_DospjeloPreko30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPrethodniMjesec
        '
        Me.lblPrethodniMjesec.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPrethodniMjesec.CanGrow = False
        Me.lblPrethodniMjesec.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblPrethodniMjesec.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 25.33334!)
        Me.lblPrethodniMjesec.Name = "lblPrethodniMjesec"
        Me.lblPrethodniMjesec.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrethodniMjesec.SizeF = New System.Drawing.SizeF(239.5831!, 17.79167!)
        Me.lblPrethodniMjesec.StylePriority.UseBorders = False
        Me.lblPrethodniMjesec.StylePriority.UseFont = False
        Me.lblPrethodniMjesec.StylePriority.UseTextAlignment = False
        Me.lblPrethodniMjesec.Text = "lblPrethodniMjesec"
        Me.lblPrethodniMjesec.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblPrethodniMjesec.WordWrap = False
        '
        'fldP1_Neto
        '
        Me.fldP1_Neto.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldP1_Neto.LocationFloat = New DevExpress.Utils.PointFloat(957.2916!, 25.33334!)
        Me.fldP1_Neto.Name = "fldP1_Neto"
        Me.fldP1_Neto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldP1_Neto.SizeF = New System.Drawing.SizeF(131.7079!, 17.79167!)
        Me.fldP1_Neto.StylePriority.UseFont = False
        Me.fldP1_Neto.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:n2}"
        Me.fldP1_Neto.Summary = XrSummary11
        Me.fldP1_Neto.Text = "fldP1_Neto"
        Me.fldP1_Neto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblUkupno
        '
        Me.lblUkupno.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblUkupno.CanGrow = False
        Me.lblUkupno.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblUkupno.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.083333!)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupno.SizeF = New System.Drawing.SizeF(239.5831!, 17.79167!)
        Me.lblUkupno.StylePriority.UseBorders = False
        Me.lblUkupno.StylePriority.UseFont = False
        Me.lblUkupno.StylePriority.UseTextAlignment = False
        Me.lblUkupno.Text = "lblUkupno"
        Me.lblUkupno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblUkupno.WordWrap = False
        '
        'XrLabel22
        '
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo91")})
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(747.9167!, 2.083333!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        XrSummary12.FormatString = "{0:n2}"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel22.Summary = XrSummary12
        Me.XrLabel22.Text = "XrLabel22"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel21
        '
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo61")})
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(678.1249!, 2.083333!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        XrSummary13.FormatString = "{0:n2}"
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel21.Summary = XrSummary13
        Me.XrLabel21.Text = "XrLabel21"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel23
        '
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo121")})
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(817.7084!, 2.083333!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(69.79175!, 17.79167!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        XrSummary14.FormatString = "{0:n2}"
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel23.Summary = XrSummary14
        Me.XrLabel23.Text = "XrLabel23"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel25
        '
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Neto")})
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(957.2918!, 2.083333!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(131.7079!, 17.79167!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        XrSummary15.FormatString = "{0:n2}"
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel25.Summary = XrSummary15
        Me.XrLabel25.Text = "XrLabel25"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel24
        '
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.DospjeloPreko30")})
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(887.5001!, 2.083333!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        XrSummary16.FormatString = "{0:n2}"
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel24.Summary = XrSummary16
        Me.XrLabel24.Text = "XrLabel24"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel20
        '
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo31")})
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(608.3332!, 2.083333!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        XrSummary17.FormatString = "{0:n2}"
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel20.Summary = XrSummary17
        Me.XrLabel20.Text = "XrLabel20"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel16
        '
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Osigurano")})
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(315.6248!, 2.083333!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(76.04166!, 17.79167!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        XrSummary18.FormatString = "{0:n2}"
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel16.Summary = XrSummary18
        Me.XrLabel16.Text = "XrLabel16"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel15
        '
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Neosigurano")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(239.5831!, 2.083333!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(76.04166!, 17.79167!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        XrSummary19.FormatString = "{0:n2}"
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel15.Summary = XrSummary19
        Me.XrLabel15.Text = "XrLabel15"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldUkupnoNeztvorenoR
        '
        Me.fldUkupnoNeztvorenoR.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.UkupnoNezatvoreno")})
        Me.fldUkupnoNeztvorenoR.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.fldUkupnoNeztvorenoR.LocationFloat = New DevExpress.Utils.PointFloat(391.6665!, 2.083333!)
        Me.fldUkupnoNeztvorenoR.Name = "fldUkupnoNeztvorenoR"
        Me.fldUkupnoNeztvorenoR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldUkupnoNeztvorenoR.SizeF = New System.Drawing.SizeF(76.04166!, 17.79167!)
        Me.fldUkupnoNeztvorenoR.StylePriority.UseFont = False
        Me.fldUkupnoNeztvorenoR.StylePriority.UseTextAlignment = False
        XrSummary20.FormatString = "{0:n2}"
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.fldUkupnoNeztvorenoR.Summary = XrSummary20
        Me.fldUkupnoNeztvorenoR.Text = "fldUkupnoNeztvorenoR"
        Me.fldUkupnoNeztvorenoR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel19
        '
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo1")})
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(538.5416!, 2.083333!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        XrSummary21.FormatString = "{0:n2}"
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel19.Summary = XrSummary21
        Me.XrLabel19.Text = "XrLabel19"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel18
        '
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Nedospjelo")})
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(467.7081!, 2.083333!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(70.8334!, 17.79167!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        XrSummary22.FormatString = "{0:n2}"
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel18.Summary = XrSummary22
        Me.XrLabel18.Text = "XrLabel18"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1089.0!, 2.083333!)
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
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(508.3333!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(99.99997!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(608.3334!, 0.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(480.6666!, 17.29157!)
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
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(508.3334!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.XrLabel27, Me.fldUkupnoNeztvorenoG, Me.XrLabel29, Me.XrLabel30, Me.XrLabel31, Me.XrLabel32, Me.XrLabel33, Me.XrLabel34, Me.XrLabel35, Me.XrLabel36, Me.XrLabel1})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 31.25002!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Nedospjelo")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(467.708!, 13.45835!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(70.8334!, 17.79167!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        XrSummary23.FormatString = "{0:n2}"
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel2.Summary = XrSummary23
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel27
        '
        Me.XrLabel27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo1")})
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(538.5417!, 13.45835!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        XrSummary24.FormatString = "{0:n2}"
        XrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel27.Summary = XrSummary24
        Me.XrLabel27.Text = "XrLabel27"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldUkupnoNeztvorenoG
        '
        Me.fldUkupnoNeztvorenoG.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.UkupnoNezatvoreno")})
        Me.fldUkupnoNeztvorenoG.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.fldUkupnoNeztvorenoG.LocationFloat = New DevExpress.Utils.PointFloat(391.6665!, 13.45835!)
        Me.fldUkupnoNeztvorenoG.Name = "fldUkupnoNeztvorenoG"
        Me.fldUkupnoNeztvorenoG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldUkupnoNeztvorenoG.SizeF = New System.Drawing.SizeF(76.04166!, 17.79167!)
        Me.fldUkupnoNeztvorenoG.StylePriority.UseFont = False
        Me.fldUkupnoNeztvorenoG.StylePriority.UseTextAlignment = False
        XrSummary25.FormatString = "{0:n2}"
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldUkupnoNeztvorenoG.Summary = XrSummary25
        Me.fldUkupnoNeztvorenoG.Text = "fldUkupnoNeztvorenoG"
        Me.fldUkupnoNeztvorenoG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel29
        '
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Neosigurano")})
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(239.5831!, 13.45835!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(76.04166!, 17.79167!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        XrSummary26.FormatString = "{0:n2}"
        XrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel29.Summary = XrSummary26
        Me.XrLabel29.Text = "XrLabel29"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel30
        '
        Me.XrLabel30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Osigurano")})
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(315.6248!, 13.45835!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(76.04166!, 17.79167!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        XrSummary27.FormatString = "{0:n2}"
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel30.Summary = XrSummary27
        Me.XrLabel30.Text = "XrLabel30"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel31
        '
        Me.XrLabel31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo31")})
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(608.3332!, 13.45835!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        XrSummary28.FormatString = "{0:n2}"
        XrSummary28.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel31.Summary = XrSummary28
        Me.XrLabel31.Text = "XrLabel31"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel32
        '
        Me.XrLabel32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.DospjeloPreko30")})
        Me.XrLabel32.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(887.5001!, 13.45835!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        XrSummary29.FormatString = "{0:n2}"
        XrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel32.Summary = XrSummary29
        Me.XrLabel32.Text = "XrLabel32"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel33
        '
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Neto")})
        Me.XrLabel33.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(957.2918!, 13.45835!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(131.7079!, 17.79167!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        XrSummary30.FormatString = "{0:n2}"
        XrSummary30.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel33.Summary = XrSummary30
        Me.XrLabel33.Text = "XrLabel33"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel34
        '
        Me.XrLabel34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo121")})
        Me.XrLabel34.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(817.7083!, 13.45835!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(69.79175!, 17.79167!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        XrSummary31.FormatString = "{0:n2}"
        XrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel34.Summary = XrSummary31
        Me.XrLabel34.Text = "XrLabel34"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel35
        '
        Me.XrLabel35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo61")})
        Me.XrLabel35.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(678.1249!, 13.45835!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        XrSummary32.FormatString = "{0:n2}"
        XrSummary32.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel35.Summary = XrSummary32
        Me.XrLabel35.Text = "XrLabel35"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel36
        '
        Me.XrLabel36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.Dospjelo91")})
        Me.XrLabel36.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(747.9167!, 13.45835!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(69.79169!, 17.79167!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        XrSummary33.FormatString = "{0:n2}"
        XrSummary33.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel36.Summary = XrSummary33
        Me.XrLabel36.Text = "XrLabel36"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTAnalizaRizika.GRUPA")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 13.45835!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(239.5833!, 17.79167!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
        '
        'AnalizaRizikaReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.ReportHeader, Me.ReportFooter, Me.PageFooter, Me.GroupHeader1})
        Me.DataMember = "DTAnalizaRizika"
        Me.DataSource = Me.DS_Reports1
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DS_Reports1 As LineWin.DS_Reports
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblNedospjelo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupnoNezatvoreno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOsigurano As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNeosigurano As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPartner As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNeto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPorezPos As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDospjeloPreko30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDospjelo121 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDospjelo91 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDospjelo61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDospjelo31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDospjelo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents txtSubTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblUkupno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldUkupnoNeztvorenoR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldUkupnoNeztvorenoG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldP1_Neto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrethodniMjesec As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldP1_DospjeloPreko30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldP1_Neosigurano As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldP1_UkupnoNezatvoreno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldP1_Osigurano As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldP1_Dospjelo121 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldP1_Dospjelo91 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldP1_Dospjelo61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldP1_Dospjelo31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldP1_Dospjelo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldP1_Nedospjelo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblObrJed As DevExpress.XtraReports.UI.XRLabel
End Class
