<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UgovoriAUG1031Report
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
        Dim ShapeRectangle1 As DevExpress.XtraPrinting.Shape.ShapeRectangle = New DevExpress.XtraPrinting.Shape.ShapeRectangle()
        Dim ShapeRectangle2 As DevExpress.XtraPrinting.Shape.ShapeRectangle = New DevExpress.XtraPrinting.Shape.ShapeRectangle()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Field2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrShape2 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape1 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text103 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtJIB = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDatumIsplate = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPeriod = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.Text5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tot9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tot15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tot14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tot13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tot12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tot11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tot10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PlateDataSet1 = New LineWin.PlateDataSet()
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Field2, Me.Field3, Me.Field6, Me.Field7, Me.Field8, Me.Field9, Me.Field10, Me.Field11, Me.Field1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 58.42!
        Me.Detail.Name = "Detail"
        '
        'Field2
        '
        Me.Field2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field2.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.Field2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.PartnerJMB")})
        Me.Field2.Dpi = 254.0!
        Me.Field2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Field2.Name = "Field2"
        Me.Field2.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.Field2.SizeF = New System.Drawing.SizeF(430.0009!, 58.42!)
        Me.Field2.StylePriority.UseBorders = False
        Me.Field2.StylePriority.UsePadding = False
        Me.Field2.StylePriority.UseTextAlignment = False
        Me.Field2.Text = "Field2"
        Me.Field2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Field3
        '
        Me.Field3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field3.Borders = CType(12, DevExpress.XtraPrinting.BorderSide)
        Me.Field3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.PartnerIme")})
        Me.Field3.Dpi = 254.0!
        Me.Field3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field3.LocationFloat = New DevExpress.Utils.PointFloat(430.0009!, 0.0!)
        Me.Field3.Name = "Field3"
        Me.Field3.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.Field3.SizeF = New System.Drawing.SizeF(504.7192!, 58.42!)
        Me.Field3.StylePriority.UseBorders = False
        Me.Field3.StylePriority.UsePadding = False
        Me.Field3.StylePriority.UseTextAlignment = False
        Me.Field3.Text = "Field3"
        Me.Field3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Field6
        '
        Me.Field6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field6.Borders = CType(12, DevExpress.XtraPrinting.BorderSide)
        Me.Field6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.BRUTO", "{0:n2}")})
        Me.Field6.Dpi = 254.0!
        Me.Field6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field6.LocationFloat = New DevExpress.Utils.PointFloat(934.72!, 0.0!)
        Me.Field6.Name = "Field6"
        Me.Field6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.Field6.SizeF = New System.Drawing.SizeF(231.14!, 58.42!)
        Me.Field6.StylePriority.UsePadding = False
        Me.Field6.StylePriority.UseTextAlignment = False
        Me.Field6.Text = "Field6"
        Me.Field6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field7
        '
        Me.Field7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field7.Borders = CType(12, DevExpress.XtraPrinting.BorderSide)
        Me.Field7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.OLAKSICA", "{0:n2}")})
        Me.Field7.Dpi = 254.0!
        Me.Field7.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field7.LocationFloat = New DevExpress.Utils.PointFloat(1165.86!, 0.0!)
        Me.Field7.Name = "Field7"
        Me.Field7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.Field7.SizeF = New System.Drawing.SizeF(231.14!, 58.42!)
        Me.Field7.StylePriority.UsePadding = False
        Me.Field7.StylePriority.UseTextAlignment = False
        Me.Field7.Text = "Field7"
        Me.Field7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field8
        '
        Me.Field8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field8.Borders = CType(12, DevExpress.XtraPrinting.BorderSide)
        Me.Field8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.ZDR", "{0:n2}")})
        Me.Field8.Dpi = 254.0!
        Me.Field8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field8.LocationFloat = New DevExpress.Utils.PointFloat(1617.98!, 0.0!)
        Me.Field8.Name = "Field8"
        Me.Field8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.Field8.SizeF = New System.Drawing.SizeF(261.6196!, 58.42!)
        Me.Field8.StylePriority.UsePadding = False
        Me.Field8.StylePriority.UseTextAlignment = False
        Me.Field8.Text = "Field8"
        Me.Field8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field9
        '
        Me.Field9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field9.Borders = CType(12, DevExpress.XtraPrinting.BorderSide)
        Me.Field9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.PIO", "{0:n2}")})
        Me.Field9.Dpi = 254.0!
        Me.Field9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field9.LocationFloat = New DevExpress.Utils.PointFloat(2341.88!, 0.0!)
        Me.Field9.Name = "Field9"
        Me.Field9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.Field9.SizeF = New System.Drawing.SizeF(386.0803!, 58.42!)
        Me.Field9.StylePriority.UsePadding = False
        Me.Field9.StylePriority.UseTextAlignment = False
        Me.Field9.Text = "Field9"
        Me.Field9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field10
        '
        Me.Field10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field10.Borders = CType(12, DevExpress.XtraPrinting.BorderSide)
        Me.Field10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.POREZ", "{0:n2}")})
        Me.Field10.Dpi = 254.0!
        Me.Field10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field10.LocationFloat = New DevExpress.Utils.PointFloat(2110.74!, 0.0!)
        Me.Field10.Name = "Field10"
        Me.Field10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.Field10.SizeF = New System.Drawing.SizeF(231.1396!, 58.42!)
        Me.Field10.StylePriority.UsePadding = False
        Me.Field10.StylePriority.UseTextAlignment = False
        Me.Field10.Text = "Field10"
        Me.Field10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field11
        '
        Me.Field11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field11.Borders = CType(12, DevExpress.XtraPrinting.BorderSide)
        Me.Field11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.OSNOVICAPOREZ", "{0:n2}")})
        Me.Field11.Dpi = 254.0!
        Me.Field11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field11.LocationFloat = New DevExpress.Utils.PointFloat(1879.6!, 0.0!)
        Me.Field11.Name = "Field11"
        Me.Field11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.Field11.SizeF = New System.Drawing.SizeF(231.1401!, 58.42!)
        Me.Field11.StylePriority.UsePadding = False
        Me.Field11.StylePriority.UseTextAlignment = False
        Me.Field11.Text = "Field11"
        Me.Field11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field1
        '
        Me.Field1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field1.Borders = CType(12, DevExpress.XtraPrinting.BorderSide)
        Me.Field1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.OSNOVICA", "{0:n2}")})
        Me.Field1.Dpi = 254.0!
        Me.Field1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field1.LocationFloat = New DevExpress.Utils.PointFloat(1397.0!, 0.0!)
        Me.Field1.Name = "Field1"
        Me.Field1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.Field1.SizeF = New System.Drawing.SizeF(220.9802!, 58.42!)
        Me.Field1.StylePriority.UsePadding = False
        Me.Field1.StylePriority.UseTextAlignment = False
        Me.Field1.Text = "Field1"
        Me.Field1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Visible = False
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrShape2, Me.XrShape1, Me.XrLabel2, Me.XrLabel1, Me.Text103, Me.Text14, Me.Text16, Me.Text15, Me.Text17, Me.Text18, Me.Text19, Me.Text20, Me.Text21, Me.Text22, Me.Text23, Me.Text24, Me.Text25, Me.Text26, Me.Text27, Me.Text28, Me.Text29, Me.Text30, Me.Text31, Me.Text32, Me.Text33, Me.Text34, Me.Text36, Me.Text37, Me.Text38, Me.txtFirma, Me.txtAdresa, Me.txtJIB, Me.txtDatumIsplate, Me.txtPeriod})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 876.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrShape2
        '
        Me.XrShape2.Dpi = 254.0!
        Me.XrShape2.LocationFloat = New DevExpress.Utils.PointFloat(1325.88!, 276.86!)
        Me.XrShape2.Name = "XrShape2"
        Me.XrShape2.Shape = ShapeRectangle1
        Me.XrShape2.SizeF = New System.Drawing.SizeF(40.64001!, 40.63998!)
        '
        'XrShape1
        '
        Me.XrShape1.Dpi = 254.0!
        Me.XrShape1.LocationFloat = New DevExpress.Utils.PointFloat(416.56!, 276.86!)
        Me.XrShape1.Name = "XrShape1"
        Me.XrShape1.Shape = ShapeRectangle2
        Me.XrShape1.SizeF = New System.Drawing.SizeF(40.64001!, 40.63998!)
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(2352.04!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(375.9202!, 327.66!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.Text = " "
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel1.Borders = CType(12, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(380.9998!, 142.24!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(1767.84!, 78.74004!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "povremene samostalne djelatnosti"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text103
        '
        Me.Text103.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text103.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text103.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text103.BorderWidth = 1.0!
        Me.Text103.CanGrow = False
        Me.Text103.Dpi = 254.0!
        Me.Text103.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text103.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Text103.Multiline = True
        Me.Text103.Name = "Text103"
        Me.Text103.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 15, 0, 254.0!)
        Me.Text103.SizeF = New System.Drawing.SizeF(381.0!, 327.66!)
        Me.Text103.StylePriority.UseBorders = False
        Me.Text103.StylePriority.UseBorderWidth = False
        Me.Text103.StylePriority.UseFont = False
        Me.Text103.StylePriority.UsePadding = False
        Me.Text103.Text = "Bosna i Hercegovina" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FEDERACIJA BOSNE I HERCEGOVINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Federalno ministarstvo fin" &
    "ancija/finansija" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "POREZNA" &
    " UPRAVA"
        Me.Text103.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text14
        '
        Me.Text14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text14.BorderWidth = 1.0!
        Me.Text14.Dpi = 254.0!
        Me.Text14.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text14.LocationFloat = New DevExpress.Utils.PointFloat(381.0!, 0.0!)
        Me.Text14.Name = "Text14"
        Me.Text14.SizeF = New System.Drawing.SizeF(1767.84!, 58.42001!)
        Me.Text14.StylePriority.UseBorders = False
        Me.Text14.StylePriority.UseBorderWidth = False
        Me.Text14.StylePriority.UseTextAlignment = False
        Me.Text14.Text = "Obrazac AUG - 1031"
        Me.Text14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text16
        '
        Me.Text16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text16.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text16.CanGrow = False
        Me.Text16.Dpi = 254.0!
        Me.Text16.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text16.LocationFloat = New DevExpress.Utils.PointFloat(2148.84!, 0.0!)
        Me.Text16.Name = "Text16"
        Me.Text16.SizeF = New System.Drawing.SizeF(203.2!, 55.88001!)
        Me.Text16.StylePriority.UseTextAlignment = False
        Me.Text16.Text = "Stranica"
        Me.Text16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text15
        '
        Me.Text15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text15.Borders = CType(DevExpress.XtraPrinting.BorderSide.Right, DevExpress.XtraPrinting.BorderSide)
        Me.Text15.Dpi = 254.0!
        Me.Text15.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Text15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text15.LocationFloat = New DevExpress.Utils.PointFloat(380.9999!, 58.42001!)
        Me.Text15.Name = "Text15"
        Me.Text15.SizeF = New System.Drawing.SizeF(1767.841!, 83.82!)
        Me.Text15.StylePriority.UseBorders = False
        Me.Text15.StylePriority.UseTextAlignment = False
        Me.Text15.Text = "Akontacija poreza po odbitku za"
        Me.Text15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text17
        '
        Me.Text17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text17.CanGrow = False
        Me.Text17.Dpi = 254.0!
        Me.Text17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text17.LocationFloat = New DevExpress.Utils.PointFloat(2148.841!, 109.22!)
        Me.Text17.Name = "Text17"
        Me.Text17.SizeF = New System.Drawing.SizeF(203.1992!, 45.72!)
        Me.Text17.StylePriority.UseTextAlignment = False
        Me.Text17.Text = "Od"
        Me.Text17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text18
        '
        Me.Text18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text18.CanGrow = False
        Me.Text18.Dpi = 254.0!
        Me.Text18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text18.LocationFloat = New DevExpress.Utils.PointFloat(391.16!, 220.98!)
        Me.Text18.Name = "Text18"
        Me.Text18.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.Text18.SizeF = New System.Drawing.SizeF(231.14!, 33.02!)
        Me.Text18.StylePriority.UsePadding = False
        Me.Text18.Text = "1) Vrsta prijave"
        Me.Text18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text19
        '
        Me.Text19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text19.Borders = CType(DevExpress.XtraPrinting.BorderSide.Right, DevExpress.XtraPrinting.BorderSide)
        Me.Text19.CanGrow = False
        Me.Text19.Dpi = 254.0!
        Me.Text19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text19.LocationFloat = New DevExpress.Utils.PointFloat(632.46!, 220.98!)
        Me.Text19.Name = "Text19"
        Me.Text19.SizeF = New System.Drawing.SizeF(1516.381!, 55.88005!)
        Me.Text19.StylePriority.UseBorders = False
        Me.Text19.Text = "(označiti odgovarajuće polje)"
        Me.Text19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text20
        '
        Me.Text20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text20.CanGrow = False
        Me.Text20.Dpi = 254.0!
        Me.Text20.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text20.LocationFloat = New DevExpress.Utils.PointFloat(472.44!, 276.86!)
        Me.Text20.Name = "Text20"
        Me.Text20.SizeF = New System.Drawing.SizeF(693.42!, 33.01999!)
        Me.Text20.Text = "a) Povremene samostalne djelatnosti - ugovor o djelu"
        Me.Text20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text21
        '
        Me.Text21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text21.Borders = CType(DevExpress.XtraPrinting.BorderSide.Right, DevExpress.XtraPrinting.BorderSide)
        Me.Text21.CanGrow = False
        Me.Text21.Dpi = 254.0!
        Me.Text21.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text21.LocationFloat = New DevExpress.Utils.PointFloat(1386.84!, 276.86!)
        Me.Text21.Name = "Text21"
        Me.Text21.SizeF = New System.Drawing.SizeF(762.0011!, 50.79996!)
        Me.Text21.StylePriority.UseBorders = False
        Me.Text21.Text = "b) Autorski honorari"
        Me.Text21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text22
        '
        Me.Text22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text22.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text22.Dpi = 254.0!
        Me.Text22.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Text22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text22.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 327.66!)
        Me.Text22.Name = "Text22"
        Me.Text22.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 15, 0, 254.0!)
        Me.Text22.SizeF = New System.Drawing.SizeF(2727.96!, 83.82001!)
        Me.Text22.StylePriority.UseBorders = False
        Me.Text22.StylePriority.UsePadding = False
        Me.Text22.StylePriority.UseTextAlignment = False
        Me.Text22.Text = "Dio 1 - Podatci o isplatiocu"
        Me.Text22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text23
        '
        Me.Text23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text23.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text23.Dpi = 254.0!
        Me.Text23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text23.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 411.48!)
        Me.Text23.Name = "Text23"
        Me.Text23.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 5, 0, 254.0!)
        Me.Text23.SizeF = New System.Drawing.SizeF(1610.466!, 50.79996!)
        Me.Text23.StylePriority.UseBorders = False
        Me.Text23.StylePriority.UsePadding = False
        Me.Text23.Text = "2) Naziv"
        Me.Text23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text24
        '
        Me.Text24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text24.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text24.Dpi = 254.0!
        Me.Text24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 515.62!)
        Me.Text24.Name = "Text24"
        Me.Text24.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 5, 0, 254.0!)
        Me.Text24.SizeF = New System.Drawing.SizeF(1610.466!, 51.0!)
        Me.Text24.StylePriority.UseBorders = False
        Me.Text24.StylePriority.UsePadding = False
        Me.Text24.Text = "4) Adresa"
        Me.Text24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text25
        '
        Me.Text25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text25.Borders = CType(DevExpress.XtraPrinting.BorderSide.Right, DevExpress.XtraPrinting.BorderSide)
        Me.Text25.Dpi = 254.0!
        Me.Text25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text25.LocationFloat = New DevExpress.Utils.PointFloat(1610.466!, 411.48!)
        Me.Text25.Name = "Text25"
        Me.Text25.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 5, 0, 254.0!)
        Me.Text25.SizeF = New System.Drawing.SizeF(700.9341!, 50.79996!)
        Me.Text25.StylePriority.UseBorders = False
        Me.Text25.StylePriority.UsePadding = False
        Me.Text25.Text = "3) JIB / JMB"
        Me.Text25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text26
        '
        Me.Text26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text26.Borders = CType(DevExpress.XtraPrinting.BorderSide.Right, DevExpress.XtraPrinting.BorderSide)
        Me.Text26.Dpi = 254.0!
        Me.Text26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text26.LocationFloat = New DevExpress.Utils.PointFloat(1610.466!, 515.62!)
        Me.Text26.Name = "Text26"
        Me.Text26.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 5, 0, 254.0!)
        Me.Text26.SizeF = New System.Drawing.SizeF(700.9337!, 51.0!)
        Me.Text26.StylePriority.UseBorders = False
        Me.Text26.StylePriority.UsePadding = False
        Me.Text26.Text = "5) Datum isplate (Dan/mjesec/godina)"
        Me.Text26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text27
        '
        Me.Text27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text27.Borders = CType(DevExpress.XtraPrinting.BorderSide.Right, DevExpress.XtraPrinting.BorderSide)
        Me.Text27.Dpi = 254.0!
        Me.Text27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text27.LocationFloat = New DevExpress.Utils.PointFloat(2311.4!, 411.48!)
        Me.Text27.Name = "Text27"
        Me.Text27.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 5, 0, 254.0!)
        Me.Text27.SizeF = New System.Drawing.SizeF(416.5601!, 50.79993!)
        Me.Text27.StylePriority.UseBorders = False
        Me.Text27.StylePriority.UsePadding = False
        Me.Text27.Text = "6) Period mjesec/godina"
        Me.Text27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text28
        '
        Me.Text28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text28.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text28.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text28.Dpi = 254.0!
        Me.Text28.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Text28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text28.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 624.5!)
        Me.Text28.Name = "Text28"
        Me.Text28.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 20, 0, 254.0!)
        Me.Text28.SizeF = New System.Drawing.SizeF(2727.96!, 89.24005!)
        Me.Text28.StylePriority.UseBorders = False
        Me.Text28.StylePriority.UsePadding = False
        Me.Text28.StylePriority.UseTextAlignment = False
        Me.Text28.Text = "Dio 2 - Podaci o prihodima, porezu i doprinosima"
        Me.Text28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text29
        '
        Me.Text29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text29.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text29.Dpi = 254.0!
        Me.Text29.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text29.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 713.7402!)
        Me.Text29.Name = "Text29"
        Me.Text29.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.Text29.SizeF = New System.Drawing.SizeF(430.0009!, 162.2598!)
        Me.Text29.StylePriority.UseBorders = False
        Me.Text29.StylePriority.UsePadding = False
        Me.Text29.StylePriority.UseTextAlignment = False
        Me.Text29.Text = "7) JMB poreznog obveznika"
        Me.Text29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text30
        '
        Me.Text30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text30.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text30.Dpi = 254.0!
        Me.Text30.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text30.LocationFloat = New DevExpress.Utils.PointFloat(430.0009!, 713.7402!)
        Me.Text30.Name = "Text30"
        Me.Text30.SizeF = New System.Drawing.SizeF(504.7192!, 162.2598!)
        Me.Text30.StylePriority.UseBorders = False
        Me.Text30.StylePriority.UseTextAlignment = False
        Me.Text30.Text = "8) Prezime i ime poreznog obveznika"
        Me.Text30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text31
        '
        Me.Text31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text31.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text31.Dpi = 254.0!
        Me.Text31.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text31.LocationFloat = New DevExpress.Utils.PointFloat(934.72!, 713.7402!)
        Me.Text31.Name = "Text31"
        Me.Text31.SizeF = New System.Drawing.SizeF(231.14!, 162.2598!)
        Me.Text31.StylePriority.UseBorders = False
        Me.Text31.StylePriority.UseTextAlignment = False
        Me.Text31.Text = "9) Iznos prihoda"
        Me.Text31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text32
        '
        Me.Text32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text32.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text32.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text32.Dpi = 254.0!
        Me.Text32.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text32.LocationFloat = New DevExpress.Utils.PointFloat(1165.86!, 713.7402!)
        Me.Text32.Name = "Text32"
        Me.Text32.SizeF = New System.Drawing.SizeF(231.14!, 162.2598!)
        Me.Text32.StylePriority.UseBorders = False
        Me.Text32.StylePriority.UseTextAlignment = False
        Me.Text32.Text = "10) Iznos rashoda (20% ili 30% kolone 9)"
        Me.Text32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text33
        '
        Me.Text33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text33.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text33.Dpi = 254.0!
        Me.Text33.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text33.LocationFloat = New DevExpress.Utils.PointFloat(1397.0!, 713.7402!)
        Me.Text33.Name = "Text33"
        Me.Text33.SizeF = New System.Drawing.SizeF(220.9802!, 162.2598!)
        Me.Text33.StylePriority.UseBorders = False
        Me.Text33.StylePriority.UseTextAlignment = False
        Me.Text33.Text = "11) Iznos dohotka (kolona 9 - 10)"
        Me.Text33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text34
        '
        Me.Text34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text34.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text34.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text34.Dpi = 254.0!
        Me.Text34.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text34.LocationFloat = New DevExpress.Utils.PointFloat(1617.98!, 713.7401!)
        Me.Text34.Name = "Text34"
        Me.Text34.SizeF = New System.Drawing.SizeF(261.6198!, 162.2599!)
        Me.Text34.StylePriority.UseBorders = False
        Me.Text34.StylePriority.UseTextAlignment = False
        Me.Text34.Text = "12) Zdravstveno osiguranje na teret osiguranika (kolona 11 x 0,04)"
        Me.Text34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text36
        '
        Me.Text36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text36.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text36.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text36.Dpi = 254.0!
        Me.Text36.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text36.LocationFloat = New DevExpress.Utils.PointFloat(1879.6!, 713.7402!)
        Me.Text36.Name = "Text36"
        Me.Text36.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 11, 0, 0, 254.0!)
        Me.Text36.SizeF = New System.Drawing.SizeF(231.1401!, 162.2598!)
        Me.Text36.StylePriority.UseBorders = False
        Me.Text36.StylePriority.UsePadding = False
        Me.Text36.StylePriority.UseTextAlignment = False
        Me.Text36.Text = "13) Osnovica za porez (kolone 11 - 12)"
        Me.Text36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text37
        '
        Me.Text37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text37.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text37.Dpi = 254.0!
        Me.Text37.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text37.LocationFloat = New DevExpress.Utils.PointFloat(2110.74!, 713.7401!)
        Me.Text37.Name = "Text37"
        Me.Text37.SizeF = New System.Drawing.SizeF(231.1399!, 162.2599!)
        Me.Text37.StylePriority.UseBorders = False
        Me.Text37.StylePriority.UseTextAlignment = False
        Me.Text37.Text = "14) Iznos poreza (kolona 13 x 0,1)"
        Me.Text37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text38
        '
        Me.Text38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text38.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text38.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text38.Dpi = 254.0!
        Me.Text38.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text38.LocationFloat = New DevExpress.Utils.PointFloat(2341.88!, 713.7401!)
        Me.Text38.Name = "Text38"
        Me.Text38.SizeF = New System.Drawing.SizeF(386.0798!, 162.2599!)
        Me.Text38.StylePriority.UseBorders = False
        Me.Text38.StylePriority.UseTextAlignment = False
        Me.Text38.Text = "15) Penzijsko-mirovinsko i invalidsko osiguranje na teret isplatioca (Krajnja sum" &
    "a kolona 11 x 0,06)"
        Me.Text38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtFirma
        '
        Me.txtFirma.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFirma.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtFirma.Dpi = 254.0!
        Me.txtFirma.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtFirma.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 462.28!)
        Me.txtFirma.Name = "txtFirma"
        Me.txtFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(45, 0, 5, 0, 254.0!)
        Me.txtFirma.SizeF = New System.Drawing.SizeF(1610.466!, 53.34!)
        Me.txtFirma.StylePriority.UseBorders = False
        Me.txtFirma.StylePriority.UsePadding = False
        Me.txtFirma.Text = "xtre nasrir d fgrgfd gerg gfdgdfg er fbrt hgfhfdghd5 tsgaertz fgshgrh"
        Me.txtFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtAdresa
        '
        Me.txtAdresa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAdresa.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtAdresa.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.txtAdresa.CanGrow = False
        Me.txtAdresa.Dpi = 254.0!
        Me.txtAdresa.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtAdresa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtAdresa.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 566.62!)
        Me.txtAdresa.Name = "txtAdresa"
        Me.txtAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(45, 0, 5, 0, 254.0!)
        Me.txtAdresa.SizeF = New System.Drawing.SizeF(1610.466!, 57.87994!)
        Me.txtAdresa.StylePriority.UseBorders = False
        Me.txtAdresa.StylePriority.UsePadding = False
        Me.txtAdresa.Text = "xtre nasrir d fgrgfd gerg gfdgdfg er fb guzfhfdghd5 tsgaertz fgshgrh"
        Me.txtAdresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtJIB
        '
        Me.txtJIB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJIB.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtJIB.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtJIB.Dpi = 254.0!
        Me.txtJIB.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtJIB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtJIB.LocationFloat = New DevExpress.Utils.PointFloat(1610.466!, 462.28!)
        Me.txtJIB.Name = "txtJIB"
        Me.txtJIB.Padding = New DevExpress.XtraPrinting.PaddingInfo(45, 0, 5, 0, 254.0!)
        Me.txtJIB.SizeF = New System.Drawing.SizeF(700.9341!, 53.34!)
        Me.txtJIB.StylePriority.UseBorders = False
        Me.txtJIB.StylePriority.UsePadding = False
        Me.txtJIB.Text = "jib"
        Me.txtJIB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtDatumIsplate
        '
        Me.txtDatumIsplate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDatumIsplate.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDatumIsplate.Borders = CType(DevExpress.XtraPrinting.BorderSide.Right, DevExpress.XtraPrinting.BorderSide)
        Me.txtDatumIsplate.CanGrow = False
        Me.txtDatumIsplate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.DATUMISPLATE", "{0:dd.MM.yyyy}")})
        Me.txtDatumIsplate.Dpi = 254.0!
        Me.txtDatumIsplate.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtDatumIsplate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDatumIsplate.LocationFloat = New DevExpress.Utils.PointFloat(1610.466!, 566.62!)
        Me.txtDatumIsplate.Name = "txtDatumIsplate"
        Me.txtDatumIsplate.Padding = New DevExpress.XtraPrinting.PaddingInfo(45, 0, 5, 0, 254.0!)
        Me.txtDatumIsplate.SizeF = New System.Drawing.SizeF(700.9341!, 57.88!)
        Me.txtDatumIsplate.StylePriority.UseBorders = False
        Me.txtDatumIsplate.StylePriority.UsePadding = False
        Me.txtDatumIsplate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtPeriod
        '
        Me.txtPeriod.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPeriod.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtPeriod.Borders = CType(DevExpress.XtraPrinting.BorderSide.Right, DevExpress.XtraPrinting.BorderSide)
        Me.txtPeriod.CanGrow = False
        Me.txtPeriod.Dpi = 254.0!
        Me.txtPeriod.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPeriod.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtPeriod.LocationFloat = New DevExpress.Utils.PointFloat(2311.4!, 462.28!)
        Me.txtPeriod.Name = "txtPeriod"
        Me.txtPeriod.Padding = New DevExpress.XtraPrinting.PaddingInfo(45, 0, 21, 0, 254.0!)
        Me.txtPeriod.SizeF = New System.Drawing.SizeF(417.6003!, 162.2199!)
        Me.txtPeriod.StylePriority.UseBorders = False
        Me.txtPeriod.StylePriority.UsePadding = False
        Me.txtPeriod.Text = "hhj"
        Me.txtPeriod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.HeightF = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Text5, Me.Text6, Me.tot9, Me.tot15, Me.tot14, Me.tot13, Me.tot12, Me.tot11, Me.tot10, Me.Text9, Me.Text10, Me.Text11, Me.Text12})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 246.38!
        Me.PageFooter.Name = "PageFooter"
        '
        'Text5
        '
        Me.Text5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text5.Dpi = 254.0!
        Me.Text5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Text5.Name = "Text5"
        Me.Text5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 4, 0, 254.0!)
        Me.Text5.SizeF = New System.Drawing.SizeF(934.7201!, 48.57754!)
        Me.Text5.StylePriority.UseBorders = False
        Me.Text5.StylePriority.UsePadding = False
        Me.Text5.Text = "Ukupno za sve stranice  prijenos"
        Me.Text5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text6
        '
        Me.Text6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text6.Dpi = 254.0!
        Me.Text6.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.Text6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 48.57754!)
        Me.Text6.Name = "Text6"
        Me.Text6.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 0, 5, 0, 254.0!)
        Me.Text6.SizeF = New System.Drawing.SizeF(934.7201!, 50.48246!)
        Me.Text6.StylePriority.UseBorders = False
        Me.Text6.StylePriority.UsePadding = False
        Me.Text6.Text = "Ukoliko su potrebni dodatni redovi koristi se dodatni primjerak ovog obrasca"
        Me.Text6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tot9
        '
        Me.tot9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tot9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.tot9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.BRUTO")})
        Me.tot9.Dpi = 254.0!
        Me.tot9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tot9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot9.LocationFloat = New DevExpress.Utils.PointFloat(934.7201!, 0.0!)
        Me.tot9.Name = "tot9"
        Me.tot9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.tot9.SizeF = New System.Drawing.SizeF(231.1398!, 99.06001!)
        Me.tot9.StylePriority.UseBorders = False
        Me.tot9.StylePriority.UsePadding = False
        Me.tot9.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.tot9.Summary = XrSummary1
        Me.tot9.Text = "tot9"
        Me.tot9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'tot15
        '
        Me.tot15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tot15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.tot15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.PIO")})
        Me.tot15.Dpi = 254.0!
        Me.tot15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tot15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot15.LocationFloat = New DevExpress.Utils.PointFloat(2341.88!, 0.0!)
        Me.tot15.Name = "tot15"
        Me.tot15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.tot15.SizeF = New System.Drawing.SizeF(386.0803!, 99.06001!)
        Me.tot15.StylePriority.UseBorders = False
        Me.tot15.StylePriority.UsePadding = False
        Me.tot15.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.tot15.Summary = XrSummary2
        Me.tot15.Text = "tot15"
        Me.tot15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'tot14
        '
        Me.tot14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tot14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.tot14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.POREZ")})
        Me.tot14.Dpi = 254.0!
        Me.tot14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tot14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot14.LocationFloat = New DevExpress.Utils.PointFloat(2110.74!, 0.0!)
        Me.tot14.Name = "tot14"
        Me.tot14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.tot14.SizeF = New System.Drawing.SizeF(231.1399!, 99.06001!)
        Me.tot14.StylePriority.UseBorders = False
        Me.tot14.StylePriority.UsePadding = False
        Me.tot14.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.tot14.Summary = XrSummary3
        Me.tot14.Text = "tot14"
        Me.tot14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'tot13
        '
        Me.tot13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tot13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.tot13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.OSNOVICAPOREZ")})
        Me.tot13.Dpi = 254.0!
        Me.tot13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tot13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot13.LocationFloat = New DevExpress.Utils.PointFloat(1869.44!, 0.0!)
        Me.tot13.Name = "tot13"
        Me.tot13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.tot13.SizeF = New System.Drawing.SizeF(241.3!, 99.06001!)
        Me.tot13.StylePriority.UseBorders = False
        Me.tot13.StylePriority.UsePadding = False
        Me.tot13.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.tot13.Summary = XrSummary4
        Me.tot13.Text = "tot13"
        Me.tot13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'tot12
        '
        Me.tot12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tot12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.tot12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.ZDR")})
        Me.tot12.Dpi = 254.0!
        Me.tot12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tot12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot12.LocationFloat = New DevExpress.Utils.PointFloat(1617.98!, 0.0!)
        Me.tot12.Name = "tot12"
        Me.tot12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.tot12.SizeF = New System.Drawing.SizeF(251.4597!, 99.06001!)
        Me.tot12.StylePriority.UseBorders = False
        Me.tot12.StylePriority.UsePadding = False
        Me.tot12.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.tot12.Summary = XrSummary5
        Me.tot12.Text = "tot12"
        Me.tot12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'tot11
        '
        Me.tot11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tot11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.tot11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.OSNOVICA")})
        Me.tot11.Dpi = 254.0!
        Me.tot11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tot11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot11.LocationFloat = New DevExpress.Utils.PointFloat(1397.0!, 0.0!)
        Me.tot11.Name = "tot11"
        Me.tot11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.tot11.SizeF = New System.Drawing.SizeF(220.9802!, 99.06001!)
        Me.tot11.StylePriority.UseBorders = False
        Me.tot11.StylePriority.UsePadding = False
        Me.tot11.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.tot11.Summary = XrSummary6
        Me.tot11.Text = "tot11"
        Me.tot11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'tot10
        '
        Me.tot10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tot10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.tot10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.OLAKSICA")})
        Me.tot10.Dpi = 254.0!
        Me.tot10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tot10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot10.LocationFloat = New DevExpress.Utils.PointFloat(1165.86!, 0.0!)
        Me.tot10.Name = "tot10"
        Me.tot10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.tot10.SizeF = New System.Drawing.SizeF(231.14!, 99.06001!)
        Me.tot10.StylePriority.UseBorders = False
        Me.tot10.StylePriority.UsePadding = False
        Me.tot10.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.tot10.Summary = XrSummary7
        Me.tot10.Text = "tot10"
        Me.tot10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Text9
        '
        Me.Text9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text9.CanGrow = False
        Me.Text9.Dpi = 254.0!
        Me.Text9.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Text9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 99.06001!)
        Me.Text9.Name = "Text9"
        Me.Text9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 5, 0, 254.0!)
        Me.Text9.SizeF = New System.Drawing.SizeF(2727.96!, 60.53667!)
        Me.Text9.StylePriority.UseBorders = False
        Me.Text9.StylePriority.UsePadding = False
        Me.Text9.StylePriority.UseTextAlignment = False
        Me.Text9.Text = "Dio 3 - Izjava isplatioca"
        Me.Text9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text10
        '
        Me.Text10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text10.Dpi = 254.0!
        Me.Text10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Text10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 159.5967!)
        Me.Text10.Name = "Text10"
        Me.Text10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 254.0!)
        Me.Text10.SizeF = New System.Drawing.SizeF(1869.44!, 86.78331!)
        Me.Text10.StylePriority.UseBorders = False
        Me.Text10.StylePriority.UsePadding = False
        Me.Text10.Text = "Upoznat sam sa sankcijama propisanim Zakonom o Poreznoj upravi FBiH i izjavljujem" &
    " da su podaci navedeni u ovoj prijavi uključujući sve priloge tačni, potpuni i j" &
    "asni."
        Me.Text10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text11
        '
        Me.Text11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text11.Dpi = 254.0!
        Me.Text11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text11.LocationFloat = New DevExpress.Utils.PointFloat(1869.44!, 159.5967!)
        Me.Text11.Name = "Text11"
        Me.Text11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 4, 0, 254.0!)
        Me.Text11.SizeF = New System.Drawing.SizeF(472.4399!, 86.78331!)
        Me.Text11.StylePriority.UseBorders = False
        Me.Text11.StylePriority.UsePadding = False
        Me.Text11.Text = "Potpis poreznog obveznika"
        Me.Text11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text12
        '
        Me.Text12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text12.Dpi = 254.0!
        Me.Text12.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text12.LocationFloat = New DevExpress.Utils.PointFloat(2341.88!, 159.5967!)
        Me.Text12.Name = "Text12"
        Me.Text12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 5, 0, 254.0!)
        Me.Text12.SizeF = New System.Drawing.SizeF(386.0798!, 86.78331!)
        Me.Text12.StylePriority.UseBorders = False
        Me.Text12.StylePriority.UsePadding = False
        Me.Text12.Text = "Datum"
        Me.Text12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 119.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 119.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'PlateDataSet1
        '
        Me.PlateDataSet1.DataSetName = "PlateDataSet"
        Me.PlateDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UgovoriAUG1031Report
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader, Me.PageHeader, Me.ReportFooter, Me.PageFooter, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "UgovorOD"
        Me.DataSource = Me.PlateDataSet1
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(119, 119, 119, 119)
        Me.PageHeight = 2100
        Me.PageWidth = 2970
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 31.75!
        Me.Version = "15.2"
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Field2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents Text103 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtJIB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDatumIsplate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPeriod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents Text5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tot9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tot15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tot14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tot13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tot12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tot11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tot10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrShape2 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape1 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PlateDataSet1 As LineWin.PlateDataSet
End Class
