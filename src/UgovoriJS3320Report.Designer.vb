Partial Class UgovoriJS3320Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDanOd1P2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDanOd2P2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjesecOd1P2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaOd3P2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaOd2P2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaOd1P2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjesecOd2P2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaOd4P2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOsnov1P2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOsnov2P2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tot12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.tot15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDrugiDio3Count = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDrugiDio4Dat = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDrugiDio5Osnov = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtEmail = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTelefon = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifraOp1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifraOp2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifraOp3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjesecOd1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjesecOd2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaOd1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaOd2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaOd3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaOd4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtGradAndPosBroj = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text103 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel20, Me.XrLabel19, Me.Field2, Me.Field3, Me.Field8, Me.Field9, Me.Field1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 58.42!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'XrLabel20
        '
        Me.XrLabel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel20.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.PartnerAdresa")})
        Me.XrLabel20.Dpi = 254.0!
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(2430.893!, 0.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(301.1074!, 58.42!)
        Me.XrLabel20.StylePriority.UsePadding = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel20.TextFormatString = "{0}"
        '
        'XrLabel19
        '
        Me.XrLabel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel19.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.BROJ")})
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(94.13908!, 58.42!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UsePadding = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Field2
        '
        Me.Field2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.PartnerJMB")})
        Me.Field2.Dpi = 254.0!
        Me.Field2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field2.LocationFloat = New DevExpress.Utils.PointFloat(94.13908!, 0.0!)
        Me.Field2.Name = "Field2"
        Me.Field2.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.Field2.SizeF = New System.Drawing.SizeF(627.0886!, 58.42!)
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
        Me.Field3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.PartnerIme")})
        Me.Field3.Dpi = 254.0!
        Me.Field3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field3.LocationFloat = New DevExpress.Utils.PointFloat(721.2277!, 0.0!)
        Me.Field3.Name = "Field3"
        Me.Field3.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.Field3.SizeF = New System.Drawing.SizeF(601.39!, 58.42!)
        Me.Field3.StylePriority.UseBorders = False
        Me.Field3.StylePriority.UsePadding = False
        Me.Field3.StylePriority.UseTextAlignment = False
        Me.Field3.Text = "Field3"
        Me.Field3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Field8
        '
        Me.Field8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.ZDR", "{0:n2}")})
        Me.Field8.Dpi = 254.0!
        Me.Field8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field8.LocationFloat = New DevExpress.Utils.PointFloat(1706.174!, 0.0!)
        Me.Field8.Name = "Field8"
        Me.Field8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.Field8.SizeF = New System.Drawing.SizeF(429.1189!, 58.42!)
        Me.Field8.StylePriority.UsePadding = False
        Me.Field8.StylePriority.UseTextAlignment = False
        Me.Field8.Text = "Field8"
        Me.Field8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field9
        '
        Me.Field9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.PIO", "{0:n2}")})
        Me.Field9.Dpi = 254.0!
        Me.Field9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field9.LocationFloat = New DevExpress.Utils.PointFloat(2135.293!, 0.0!)
        Me.Field9.Name = "Field9"
        Me.Field9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.Field9.SizeF = New System.Drawing.SizeF(295.6008!, 58.42!)
        Me.Field9.StylePriority.UsePadding = False
        Me.Field9.StylePriority.UseTextAlignment = False
        Me.Field9.Text = "Field9"
        Me.Field9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field1
        '
        Me.Field1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.OSNOVICA", "{0:n2}")})
        Me.Field1.Dpi = 254.0!
        Me.Field1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field1.LocationFloat = New DevExpress.Utils.PointFloat(1322.618!, 0.0!)
        Me.Field1.Name = "Field1"
        Me.Field1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.Field1.SizeF = New System.Drawing.SizeF(383.5564!, 58.42!)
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
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel24, Me.XrLabel23, Me.lblDanOd1P2, Me.lblDanOd2P2, Me.XrLabel27, Me.lblMjesecOd1P2, Me.lblGodinaOd3P2, Me.lblGodinaOd2P2, Me.lblGodinaOd1P2, Me.XrLabel22, Me.lblMjesecOd2P2, Me.lblGodinaOd4P2, Me.lblOsnov1P2, Me.lblOsnov2P2, Me.tot12, Me.tot15, Me.XrLabel18, Me.txtDrugiDio3Count, Me.txtDrugiDio4Dat, Me.txtDrugiDio5Osnov, Me.XrLabel15, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.txtEmail, Me.txtTelefon, Me.XrLabel4, Me.lblSifraOp1, Me.lblSifraOp2, Me.lblSifraOp3, Me.XrLabel17, Me.lblMjesecOd1, Me.lblMjesecOd2, Me.lblGodinaOd1, Me.lblGodinaOd2, Me.lblGodinaOd3, Me.lblGodinaOd4, Me.txtGradAndPosBroj, Me.XrLabel3, Me.XrLabel16, Me.XrLine1, Me.XrLabel9, Me.lblJIB1, Me.lblJIB2, Me.lblJIB3, Me.lblJIB4, Me.lblJIB5, Me.lblJIB6, Me.lblJIB7, Me.lblJIB8, Me.lblJIB9, Me.lblJIB10, Me.lblJIB11, Me.lblJIB12, Me.lblJIB13, Me.XrLabel2, Me.XrLabel1, Me.Text103, Me.Text14, Me.txtTitle, Me.Text22, Me.Text23, Me.Text24, Me.Text26, Me.Text27, Me.Text28, Me.Text29, Me.Text30, Me.Text31, Me.Text32, Me.Text33, Me.Text37, Me.Text38, Me.txtFirma, Me.txtAdresa})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 1034.557!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.PrintOn = DevExpress.XtraReports.UI.PrintOnPages.NotWithReportFooter
        '
        'XrLabel24
        '
        Me.XrLabel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel24.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel24.Dpi = 254.0!
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(2677.465!, 822.1656!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(54.53638!, 42.75562!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UsePadding = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel23
        '
        Me.XrLabel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel23.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel23.Dpi = 254.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(2677.464!, 864.9219!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(54.53662!, 42.75562!)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UsePadding = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDanOd1P2
        '
        Me.lblDanOd1P2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDanOd1P2.BorderWidth = 1.0!
        Me.lblDanOd1P2.Dpi = 254.0!
        Me.lblDanOd1P2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDanOd1P2.LocationFloat = New DevExpress.Utils.PointFloat(2220.266!, 822.1661!)
        Me.lblDanOd1P2.Name = "lblDanOd1P2"
        Me.lblDanOd1P2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDanOd1P2.SizeF = New System.Drawing.SizeF(45.71997!, 42.75513!)
        Me.lblDanOd1P2.StylePriority.UseBorders = False
        Me.lblDanOd1P2.StylePriority.UseBorderWidth = False
        Me.lblDanOd1P2.StylePriority.UseFont = False
        Me.lblDanOd1P2.StylePriority.UseTextAlignment = False
        Me.lblDanOd1P2.Text = " "
        Me.lblDanOd1P2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDanOd2P2
        '
        Me.lblDanOd2P2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDanOd2P2.BorderWidth = 1.0!
        Me.lblDanOd2P2.Dpi = 254.0!
        Me.lblDanOd2P2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDanOd2P2.LocationFloat = New DevExpress.Utils.PointFloat(2265.985!, 822.1661!)
        Me.lblDanOd2P2.Name = "lblDanOd2P2"
        Me.lblDanOd2P2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDanOd2P2.SizeF = New System.Drawing.SizeF(45.71997!, 42.75513!)
        Me.lblDanOd2P2.StylePriority.UseBorders = False
        Me.lblDanOd2P2.StylePriority.UseBorderWidth = False
        Me.lblDanOd2P2.StylePriority.UseFont = False
        Me.lblDanOd2P2.StylePriority.UseTextAlignment = False
        Me.lblDanOd2P2.Text = " "
        Me.lblDanOd2P2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel27
        '
        Me.XrLabel27.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel27.BorderWidth = 1.0!
        Me.XrLabel27.Dpi = 254.0!
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(2311.705!, 822.1661!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(45.71973!, 42.75543!)
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseBorderWidth = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "/"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecOd1P2
        '
        Me.lblMjesecOd1P2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMjesecOd1P2.BorderWidth = 1.0!
        Me.lblMjesecOd1P2.Dpi = 254.0!
        Me.lblMjesecOd1P2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjesecOd1P2.LocationFloat = New DevExpress.Utils.PointFloat(2357.425!, 822.1658!)
        Me.lblMjesecOd1P2.Name = "lblMjesecOd1P2"
        Me.lblMjesecOd1P2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMjesecOd1P2.SizeF = New System.Drawing.SizeF(45.71973!, 42.75537!)
        Me.lblMjesecOd1P2.StylePriority.UseBorders = False
        Me.lblMjesecOd1P2.StylePriority.UseBorderWidth = False
        Me.lblMjesecOd1P2.StylePriority.UseFont = False
        Me.lblMjesecOd1P2.StylePriority.UseTextAlignment = False
        Me.lblMjesecOd1P2.Text = " "
        Me.lblMjesecOd1P2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd3P2
        '
        Me.lblGodinaOd3P2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd3P2.BorderWidth = 1.0!
        Me.lblGodinaOd3P2.Dpi = 254.0!
        Me.lblGodinaOd3P2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd3P2.LocationFloat = New DevExpress.Utils.PointFloat(2586.025!, 822.1658!)
        Me.lblGodinaOd3P2.Name = "lblGodinaOd3P2"
        Me.lblGodinaOd3P2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblGodinaOd3P2.SizeF = New System.Drawing.SizeF(45.71997!, 42.75635!)
        Me.lblGodinaOd3P2.StylePriority.UseBorders = False
        Me.lblGodinaOd3P2.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd3P2.StylePriority.UseFont = False
        Me.lblGodinaOd3P2.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd3P2.Text = " "
        Me.lblGodinaOd3P2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd2P2
        '
        Me.lblGodinaOd2P2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd2P2.BorderWidth = 1.0!
        Me.lblGodinaOd2P2.Dpi = 254.0!
        Me.lblGodinaOd2P2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd2P2.LocationFloat = New DevExpress.Utils.PointFloat(2540.305!, 822.1658!)
        Me.lblGodinaOd2P2.Name = "lblGodinaOd2P2"
        Me.lblGodinaOd2P2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblGodinaOd2P2.SizeF = New System.Drawing.SizeF(45.71997!, 42.75537!)
        Me.lblGodinaOd2P2.StylePriority.UseBorders = False
        Me.lblGodinaOd2P2.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd2P2.StylePriority.UseFont = False
        Me.lblGodinaOd2P2.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd2P2.Text = " "
        Me.lblGodinaOd2P2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd1P2
        '
        Me.lblGodinaOd1P2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd1P2.BorderWidth = 1.0!
        Me.lblGodinaOd1P2.Dpi = 254.0!
        Me.lblGodinaOd1P2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd1P2.LocationFloat = New DevExpress.Utils.PointFloat(2494.585!, 822.1658!)
        Me.lblGodinaOd1P2.Name = "lblGodinaOd1P2"
        Me.lblGodinaOd1P2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblGodinaOd1P2.SizeF = New System.Drawing.SizeF(45.71997!, 42.75537!)
        Me.lblGodinaOd1P2.StylePriority.UseBorders = False
        Me.lblGodinaOd1P2.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd1P2.StylePriority.UseFont = False
        Me.lblGodinaOd1P2.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd1P2.Text = " "
        Me.lblGodinaOd1P2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel22
        '
        Me.XrLabel22.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel22.BorderWidth = 1.0!
        Me.XrLabel22.Dpi = 254.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(2448.866!, 822.1658!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(45.71997!, 42.75537!)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseBorderWidth = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "/"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecOd2P2
        '
        Me.lblMjesecOd2P2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMjesecOd2P2.BorderWidth = 1.0!
        Me.lblMjesecOd2P2.Dpi = 254.0!
        Me.lblMjesecOd2P2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjesecOd2P2.LocationFloat = New DevExpress.Utils.PointFloat(2403.145!, 822.1658!)
        Me.lblMjesecOd2P2.Name = "lblMjesecOd2P2"
        Me.lblMjesecOd2P2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMjesecOd2P2.SizeF = New System.Drawing.SizeF(45.71997!, 42.75537!)
        Me.lblMjesecOd2P2.StylePriority.UseBorders = False
        Me.lblMjesecOd2P2.StylePriority.UseBorderWidth = False
        Me.lblMjesecOd2P2.StylePriority.UseFont = False
        Me.lblMjesecOd2P2.StylePriority.UseTextAlignment = False
        Me.lblMjesecOd2P2.Text = " "
        Me.lblMjesecOd2P2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd4P2
        '
        Me.lblGodinaOd4P2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd4P2.BorderWidth = 1.0!
        Me.lblGodinaOd4P2.Dpi = 254.0!
        Me.lblGodinaOd4P2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd4P2.LocationFloat = New DevExpress.Utils.PointFloat(2631.745!, 822.1658!)
        Me.lblGodinaOd4P2.Name = "lblGodinaOd4P2"
        Me.lblGodinaOd4P2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblGodinaOd4P2.SizeF = New System.Drawing.SizeF(45.71997!, 42.75635!)
        Me.lblGodinaOd4P2.StylePriority.UseBorders = False
        Me.lblGodinaOd4P2.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd4P2.StylePriority.UseFont = False
        Me.lblGodinaOd4P2.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd4P2.Text = " "
        Me.lblGodinaOd4P2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblOsnov1P2
        '
        Me.lblOsnov1P2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblOsnov1P2.BorderWidth = 1.0!
        Me.lblOsnov1P2.Dpi = 254.0!
        Me.lblOsnov1P2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOsnov1P2.LocationFloat = New DevExpress.Utils.PointFloat(2586.026!, 864.9226!)
        Me.lblOsnov1P2.Name = "lblOsnov1P2"
        Me.lblOsnov1P2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblOsnov1P2.SizeF = New System.Drawing.SizeF(45.71973!, 42.75476!)
        Me.lblOsnov1P2.StylePriority.UseBorders = False
        Me.lblOsnov1P2.StylePriority.UseBorderWidth = False
        Me.lblOsnov1P2.StylePriority.UseFont = False
        Me.lblOsnov1P2.StylePriority.UseTextAlignment = False
        Me.lblOsnov1P2.Text = " "
        Me.lblOsnov1P2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblOsnov2P2
        '
        Me.lblOsnov2P2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblOsnov2P2.BorderWidth = 1.0!
        Me.lblOsnov2P2.Dpi = 254.0!
        Me.lblOsnov2P2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOsnov2P2.LocationFloat = New DevExpress.Utils.PointFloat(2631.745!, 864.9226!)
        Me.lblOsnov2P2.Name = "lblOsnov2P2"
        Me.lblOsnov2P2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblOsnov2P2.SizeF = New System.Drawing.SizeF(45.71997!, 42.75629!)
        Me.lblOsnov2P2.StylePriority.UseBorders = False
        Me.lblOsnov2P2.StylePriority.UseBorderWidth = False
        Me.lblOsnov2P2.StylePriority.UseFont = False
        Me.lblOsnov2P2.StylePriority.UseTextAlignment = False
        Me.lblOsnov2P2.Text = " "
        Me.lblOsnov2P2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tot12
        '
        Me.tot12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tot12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tot12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.ZDR")})
        Me.tot12.Dpi = 254.0!
        Me.tot12.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.tot12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot12.LocationFloat = New DevExpress.Utils.PointFloat(1230.895!, 736.6529!)
        Me.tot12.Name = "tot12"
        Me.tot12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.tot12.SizeF = New System.Drawing.SizeF(1501.105!, 42.75641!)
        Me.tot12.StylePriority.UseBorders = False
        Me.tot12.StylePriority.UseFont = False
        Me.tot12.StylePriority.UsePadding = False
        Me.tot12.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.tot12.Summary = XrSummary1
        Me.tot12.Text = "tot12"
        Me.tot12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'tot15
        '
        Me.tot15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tot15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tot15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.PIO")})
        Me.tot15.Dpi = 254.0!
        Me.tot15.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.tot15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tot15.LocationFloat = New DevExpress.Utils.PointFloat(1230.895!, 693.8965!)
        Me.tot15.Name = "tot15"
        Me.tot15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 254.0!)
        Me.tot15.SizeF = New System.Drawing.SizeF(1501.106!, 42.75641!)
        Me.tot15.StylePriority.UseBorders = False
        Me.tot15.StylePriority.UseFont = False
        Me.tot15.StylePriority.UsePadding = False
        Me.tot15.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.tot15.Summary = XrSummary2
        Me.tot15.Text = "tot15"
        Me.tot15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel18
        '
        Me.XrLabel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 907.6788!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(2732.0!, 46.63855!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UsePadding = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Treći dio – Podaci o osiguraniku"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtDrugiDio3Count
        '
        Me.txtDrugiDio3Count.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDrugiDio3Count.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDrugiDio3Count.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDrugiDio3Count.Dpi = 254.0!
        Me.txtDrugiDio3Count.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtDrugiDio3Count.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDrugiDio3Count.LocationFloat = New DevExpress.Utils.PointFloat(1230.895!, 779.4095!)
        Me.txtDrugiDio3Count.Name = "txtDrugiDio3Count"
        Me.txtDrugiDio3Count.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.txtDrugiDio3Count.SizeF = New System.Drawing.SizeF(1501.105!, 42.75635!)
        Me.txtDrugiDio3Count.StylePriority.UseBorders = False
        Me.txtDrugiDio3Count.StylePriority.UseFont = False
        Me.txtDrugiDio3Count.StylePriority.UsePadding = False
        Me.txtDrugiDio3Count.StylePriority.UseTextAlignment = False
        Me.txtDrugiDio3Count.Text = "xtre nasrir d fgrgfd gerg gfdgdfg er fb guzfhfdghd5 tsgaertz fgshgrh"
        Me.txtDrugiDio3Count.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtDrugiDio4Dat
        '
        Me.txtDrugiDio4Dat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDrugiDio4Dat.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDrugiDio4Dat.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDrugiDio4Dat.Dpi = 254.0!
        Me.txtDrugiDio4Dat.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtDrugiDio4Dat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDrugiDio4Dat.LocationFloat = New DevExpress.Utils.PointFloat(1230.896!, 822.1661!)
        Me.txtDrugiDio4Dat.Name = "txtDrugiDio4Dat"
        Me.txtDrugiDio4Dat.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.txtDrugiDio4Dat.SizeF = New System.Drawing.SizeF(989.37!, 42.755!)
        Me.txtDrugiDio4Dat.StylePriority.UseBorders = False
        Me.txtDrugiDio4Dat.StylePriority.UseFont = False
        Me.txtDrugiDio4Dat.StylePriority.UsePadding = False
        Me.txtDrugiDio4Dat.StylePriority.UseTextAlignment = False
        Me.txtDrugiDio4Dat.Text = " "
        Me.txtDrugiDio4Dat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtDrugiDio5Osnov
        '
        Me.txtDrugiDio5Osnov.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDrugiDio5Osnov.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDrugiDio5Osnov.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDrugiDio5Osnov.Dpi = 254.0!
        Me.txtDrugiDio5Osnov.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtDrugiDio5Osnov.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDrugiDio5Osnov.LocationFloat = New DevExpress.Utils.PointFloat(1230.896!, 864.9213!)
        Me.txtDrugiDio5Osnov.Name = "txtDrugiDio5Osnov"
        Me.txtDrugiDio5Osnov.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.txtDrugiDio5Osnov.SizeF = New System.Drawing.SizeF(1355.128!, 42.7569!)
        Me.txtDrugiDio5Osnov.StylePriority.UseBorders = False
        Me.txtDrugiDio5Osnov.StylePriority.UseFont = False
        Me.txtDrugiDio5Osnov.StylePriority.UsePadding = False
        Me.txtDrugiDio5Osnov.StylePriority.UseTextAlignment = False
        Me.txtDrugiDio5Osnov.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(94.13917!, 864.9225!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(1136.757!, 42.75641!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UsePadding = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Osnov za uplatu doprinosa"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel14
        '
        Me.XrLabel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(94.13908!, 822.1656!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(1136.756!, 42.75635!)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UsePadding = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "Datum uplate doprinosa "
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(94.13897!, 779.4094!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(1136.756!, 42.75635!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UsePadding = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Ukupan broj osiguranika"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(94.13863!, 736.653!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(1136.756!, 42.75635!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UsePadding = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Ukupno iznos doprinosa zdravstvenog osiguranja"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 864.9219!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(94.13872!, 42.75684!)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UsePadding = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "5"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel10
        '
        Me.XrLabel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 822.1658!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(94.13897!, 42.75635!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UsePadding = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "4"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 779.4094!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(94.13872!, 42.75641!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UsePadding = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "3"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 736.653!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(94.13872!, 42.75641!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UsePadding = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "2"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 693.8965!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(94.13872!, 42.75641!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UsePadding = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "1"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(94.13872!, 693.8967!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(1136.756!, 42.75635!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UsePadding = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Ukupno iznos doprinosa za PIO"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmail.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtEmail.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.txtEmail.CanGrow = False
        Me.txtEmail.Dpi = 254.0!
        Me.txtEmail.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtEmail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtEmail.LocationFloat = New DevExpress.Utils.PointFloat(1760.185!, 566.6201!)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(45, 0, 5, 0, 254.0!)
        Me.txtEmail.SizeF = New System.Drawing.SizeF(971.8154!, 82.29153!)
        Me.txtEmail.StylePriority.UseBorders = False
        Me.txtEmail.StylePriority.UsePadding = False
        Me.txtEmail.Text = "xtre nasrir d fgrgfd gerg gfdgdfg er fb guzfhfdghd5 tsgaertz fgshgrh"
        Me.txtEmail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtTelefon
        '
        Me.txtTelefon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTelefon.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTelefon.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTelefon.CanGrow = False
        Me.txtTelefon.Dpi = 254.0!
        Me.txtTelefon.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtTelefon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTelefon.LocationFloat = New DevExpress.Utils.PointFloat(1760.185!, 484.3285!)
        Me.txtTelefon.Name = "txtTelefon"
        Me.txtTelefon.Padding = New DevExpress.XtraPrinting.PaddingInfo(45, 0, 5, 0, 254.0!)
        Me.txtTelefon.SizeF = New System.Drawing.SizeF(971.8154!, 82.29153!)
        Me.txtTelefon.StylePriority.UseBorders = False
        Me.txtTelefon.StylePriority.UsePadding = False
        Me.txtTelefon.Text = "xtre nasrir d fgrgfd gerg gfdgdfg er fb guzfhfdghd5 tsgaertz fgshgrh"
        Me.txtTelefon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1610.466!, 566.62!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 5, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(149.7185!, 82.29144!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UsePadding = False
        Me.XrLabel4.Text = "8) E-mail:"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblSifraOp1
        '
        Me.lblSifraOp1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifraOp1.BorderWidth = 1.0!
        Me.lblSifraOp1.Dpi = 254.0!
        Me.lblSifraOp1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSifraOp1.LocationFloat = New DevExpress.Utils.PointFloat(1647.331!, 365.76!)
        Me.lblSifraOp1.Name = "lblSifraOp1"
        Me.lblSifraOp1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblSifraOp1.SizeF = New System.Drawing.SizeF(45.71997!, 45.72!)
        Me.lblSifraOp1.StylePriority.UseBorders = False
        Me.lblSifraOp1.StylePriority.UseBorderWidth = False
        Me.lblSifraOp1.StylePriority.UseFont = False
        Me.lblSifraOp1.StylePriority.UseTextAlignment = False
        Me.lblSifraOp1.Text = "8"
        Me.lblSifraOp1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSifraOp2
        '
        Me.lblSifraOp2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifraOp2.BorderWidth = 1.0!
        Me.lblSifraOp2.Dpi = 254.0!
        Me.lblSifraOp2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSifraOp2.LocationFloat = New DevExpress.Utils.PointFloat(1693.051!, 365.76!)
        Me.lblSifraOp2.Name = "lblSifraOp2"
        Me.lblSifraOp2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblSifraOp2.SizeF = New System.Drawing.SizeF(45.71997!, 45.72!)
        Me.lblSifraOp2.StylePriority.UseBorders = False
        Me.lblSifraOp2.StylePriority.UseBorderWidth = False
        Me.lblSifraOp2.StylePriority.UseFont = False
        Me.lblSifraOp2.StylePriority.UseTextAlignment = False
        Me.lblSifraOp2.Text = "8"
        Me.lblSifraOp2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSifraOp3
        '
        Me.lblSifraOp3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifraOp3.BorderWidth = 1.0!
        Me.lblSifraOp3.Dpi = 254.0!
        Me.lblSifraOp3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSifraOp3.LocationFloat = New DevExpress.Utils.PointFloat(1738.771!, 365.76!)
        Me.lblSifraOp3.Name = "lblSifraOp3"
        Me.lblSifraOp3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblSifraOp3.SizeF = New System.Drawing.SizeF(45.71997!, 45.72!)
        Me.lblSifraOp3.StylePriority.UseBorders = False
        Me.lblSifraOp3.StylePriority.UseBorderWidth = False
        Me.lblSifraOp3.StylePriority.UseFont = False
        Me.lblSifraOp3.StylePriority.UseTextAlignment = False
        Me.lblSifraOp3.Text = "8"
        Me.lblSifraOp3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel17.BorderWidth = 1.0!
        Me.XrLabel17.Dpi = 254.0!
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(2340.975!, 365.76!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(45.71997!, 45.72!)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseBorderWidth = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "/"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecOd1
        '
        Me.lblMjesecOd1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMjesecOd1.BorderWidth = 1.0!
        Me.lblMjesecOd1.Dpi = 254.0!
        Me.lblMjesecOd1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjesecOd1.LocationFloat = New DevExpress.Utils.PointFloat(2249.535!, 365.76!)
        Me.lblMjesecOd1.Name = "lblMjesecOd1"
        Me.lblMjesecOd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMjesecOd1.SizeF = New System.Drawing.SizeF(45.71997!, 45.72!)
        Me.lblMjesecOd1.StylePriority.UseBorders = False
        Me.lblMjesecOd1.StylePriority.UseBorderWidth = False
        Me.lblMjesecOd1.StylePriority.UseFont = False
        Me.lblMjesecOd1.StylePriority.UseTextAlignment = False
        Me.lblMjesecOd1.Text = "8"
        Me.lblMjesecOd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecOd2
        '
        Me.lblMjesecOd2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMjesecOd2.BorderWidth = 1.0!
        Me.lblMjesecOd2.Dpi = 254.0!
        Me.lblMjesecOd2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjesecOd2.LocationFloat = New DevExpress.Utils.PointFloat(2295.254!, 365.76!)
        Me.lblMjesecOd2.Name = "lblMjesecOd2"
        Me.lblMjesecOd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMjesecOd2.SizeF = New System.Drawing.SizeF(45.72009!, 45.72!)
        Me.lblMjesecOd2.StylePriority.UseBorders = False
        Me.lblMjesecOd2.StylePriority.UseBorderWidth = False
        Me.lblMjesecOd2.StylePriority.UseFont = False
        Me.lblMjesecOd2.StylePriority.UseTextAlignment = False
        Me.lblMjesecOd2.Text = "8"
        Me.lblMjesecOd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd1
        '
        Me.lblGodinaOd1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd1.BorderWidth = 1.0!
        Me.lblGodinaOd1.Dpi = 254.0!
        Me.lblGodinaOd1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd1.LocationFloat = New DevExpress.Utils.PointFloat(2386.695!, 365.76!)
        Me.lblGodinaOd1.Name = "lblGodinaOd1"
        Me.lblGodinaOd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblGodinaOd1.SizeF = New System.Drawing.SizeF(45.71997!, 45.72!)
        Me.lblGodinaOd1.StylePriority.UseBorders = False
        Me.lblGodinaOd1.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd1.StylePriority.UseFont = False
        Me.lblGodinaOd1.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd1.Text = "8"
        Me.lblGodinaOd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd2
        '
        Me.lblGodinaOd2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd2.BorderWidth = 1.0!
        Me.lblGodinaOd2.Dpi = 254.0!
        Me.lblGodinaOd2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd2.LocationFloat = New DevExpress.Utils.PointFloat(2432.415!, 365.76!)
        Me.lblGodinaOd2.Name = "lblGodinaOd2"
        Me.lblGodinaOd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblGodinaOd2.SizeF = New System.Drawing.SizeF(45.71997!, 45.72!)
        Me.lblGodinaOd2.StylePriority.UseBorders = False
        Me.lblGodinaOd2.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd2.StylePriority.UseFont = False
        Me.lblGodinaOd2.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd2.Text = "8"
        Me.lblGodinaOd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd3
        '
        Me.lblGodinaOd3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd3.BorderWidth = 1.0!
        Me.lblGodinaOd3.Dpi = 254.0!
        Me.lblGodinaOd3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd3.LocationFloat = New DevExpress.Utils.PointFloat(2478.135!, 365.76!)
        Me.lblGodinaOd3.Name = "lblGodinaOd3"
        Me.lblGodinaOd3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblGodinaOd3.SizeF = New System.Drawing.SizeF(45.72009!, 45.72!)
        Me.lblGodinaOd3.StylePriority.UseBorders = False
        Me.lblGodinaOd3.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd3.StylePriority.UseFont = False
        Me.lblGodinaOd3.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd3.Text = "8"
        Me.lblGodinaOd3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd4
        '
        Me.lblGodinaOd4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd4.BorderWidth = 1.0!
        Me.lblGodinaOd4.Dpi = 254.0!
        Me.lblGodinaOd4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd4.LocationFloat = New DevExpress.Utils.PointFloat(2523.855!, 365.76!)
        Me.lblGodinaOd4.Name = "lblGodinaOd4"
        Me.lblGodinaOd4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblGodinaOd4.SizeF = New System.Drawing.SizeF(45.71997!, 45.72!)
        Me.lblGodinaOd4.StylePriority.UseBorders = False
        Me.lblGodinaOd4.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd4.StylePriority.UseFont = False
        Me.lblGodinaOd4.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd4.Text = "8"
        Me.lblGodinaOd4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtGradAndPosBroj
        '
        Me.txtGradAndPosBroj.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGradAndPosBroj.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtGradAndPosBroj.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.txtGradAndPosBroj.CanGrow = False
        Me.txtGradAndPosBroj.Dpi = 254.0!
        Me.txtGradAndPosBroj.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtGradAndPosBroj.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtGradAndPosBroj.LocationFloat = New DevExpress.Utils.PointFloat(305.9114!, 566.6199!)
        Me.txtGradAndPosBroj.Name = "txtGradAndPosBroj"
        Me.txtGradAndPosBroj.Padding = New DevExpress.XtraPrinting.PaddingInfo(45, 0, 5, 0, 254.0!)
        Me.txtGradAndPosBroj.SizeF = New System.Drawing.SizeF(1304.554!, 82.29138!)
        Me.txtGradAndPosBroj.StylePriority.UseBorders = False
        Me.txtGradAndPosBroj.StylePriority.UsePadding = False
        Me.txtGradAndPosBroj.Text = "xtre nasrir d fgrgfd gerg gfdgdfg er fb guzfhfdghd5 tsgaertz fgshgrh"
        Me.txtGradAndPosBroj.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 566.6199!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 5, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(305.9113!, 82.29138!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.Text = "4) Grad i poštanski broj:"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel16.BorderWidth = 1.0!
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(1610.466!, 327.6602!)
        Me.XrLabel16.Multiline = True
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 5, 0, 0, 254.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(609.7999!, 156.6684!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseBorderWidth = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UsePadding = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "5) Šifra općine"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineWidth = 2.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 322.58!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(2732.0!, 5.080048!)
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel9.BorderWidth = 1.0!
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 327.6602!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 5, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(143.7569!, 83.81987!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseBorderWidth = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UsePadding = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "1) JIB"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblJIB1
        '
        Me.lblJIB1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB1.BorderWidth = 1.0!
        Me.lblJIB1.Dpi = 254.0!
        Me.lblJIB1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB1.LocationFloat = New DevExpress.Utils.PointFloat(250.0313!, 340.713!)
        Me.lblJIB1.Name = "lblJIB1"
        Me.lblJIB1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJIB1.SizeF = New System.Drawing.SizeF(55.88!, 60.96!)
        Me.lblJIB1.StylePriority.UseBorders = False
        Me.lblJIB1.StylePriority.UseBorderWidth = False
        Me.lblJIB1.StylePriority.UseFont = False
        Me.lblJIB1.StylePriority.UseTextAlignment = False
        Me.lblJIB1.Text = "8"
        Me.lblJIB1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB2
        '
        Me.lblJIB2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB2.BorderWidth = 1.0!
        Me.lblJIB2.Dpi = 254.0!
        Me.lblJIB2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB2.LocationFloat = New DevExpress.Utils.PointFloat(305.9113!, 340.713!)
        Me.lblJIB2.Name = "lblJIB2"
        Me.lblJIB2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJIB2.SizeF = New System.Drawing.SizeF(55.88!, 60.96!)
        Me.lblJIB2.StylePriority.UseBorders = False
        Me.lblJIB2.StylePriority.UseBorderWidth = False
        Me.lblJIB2.StylePriority.UseFont = False
        Me.lblJIB2.StylePriority.UseTextAlignment = False
        Me.lblJIB2.Text = "8"
        Me.lblJIB2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB3
        '
        Me.lblJIB3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB3.BorderWidth = 1.0!
        Me.lblJIB3.Dpi = 254.0!
        Me.lblJIB3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB3.LocationFloat = New DevExpress.Utils.PointFloat(361.7912!, 340.713!)
        Me.lblJIB3.Name = "lblJIB3"
        Me.lblJIB3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJIB3.SizeF = New System.Drawing.SizeF(55.88!, 60.96!)
        Me.lblJIB3.StylePriority.UseBorders = False
        Me.lblJIB3.StylePriority.UseBorderWidth = False
        Me.lblJIB3.StylePriority.UseFont = False
        Me.lblJIB3.StylePriority.UseTextAlignment = False
        Me.lblJIB3.Text = "8"
        Me.lblJIB3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB4
        '
        Me.lblJIB4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB4.BorderWidth = 1.0!
        Me.lblJIB4.Dpi = 254.0!
        Me.lblJIB4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB4.LocationFloat = New DevExpress.Utils.PointFloat(417.6713!, 340.713!)
        Me.lblJIB4.Name = "lblJIB4"
        Me.lblJIB4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJIB4.SizeF = New System.Drawing.SizeF(55.88!, 60.96!)
        Me.lblJIB4.StylePriority.UseBorders = False
        Me.lblJIB4.StylePriority.UseBorderWidth = False
        Me.lblJIB4.StylePriority.UseFont = False
        Me.lblJIB4.StylePriority.UseTextAlignment = False
        Me.lblJIB4.Text = "8"
        Me.lblJIB4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB5
        '
        Me.lblJIB5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB5.BorderWidth = 1.0!
        Me.lblJIB5.Dpi = 254.0!
        Me.lblJIB5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB5.LocationFloat = New DevExpress.Utils.PointFloat(473.5513!, 340.713!)
        Me.lblJIB5.Name = "lblJIB5"
        Me.lblJIB5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJIB5.SizeF = New System.Drawing.SizeF(55.88!, 60.96!)
        Me.lblJIB5.StylePriority.UseBorders = False
        Me.lblJIB5.StylePriority.UseBorderWidth = False
        Me.lblJIB5.StylePriority.UseFont = False
        Me.lblJIB5.StylePriority.UseTextAlignment = False
        Me.lblJIB5.Text = "8"
        Me.lblJIB5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB6
        '
        Me.lblJIB6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB6.BorderWidth = 1.0!
        Me.lblJIB6.Dpi = 254.0!
        Me.lblJIB6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB6.LocationFloat = New DevExpress.Utils.PointFloat(529.4313!, 340.713!)
        Me.lblJIB6.Name = "lblJIB6"
        Me.lblJIB6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJIB6.SizeF = New System.Drawing.SizeF(55.88!, 60.96!)
        Me.lblJIB6.StylePriority.UseBorders = False
        Me.lblJIB6.StylePriority.UseBorderWidth = False
        Me.lblJIB6.StylePriority.UseFont = False
        Me.lblJIB6.StylePriority.UseTextAlignment = False
        Me.lblJIB6.Text = "8"
        Me.lblJIB6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB7
        '
        Me.lblJIB7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB7.BorderWidth = 1.0!
        Me.lblJIB7.Dpi = 254.0!
        Me.lblJIB7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB7.LocationFloat = New DevExpress.Utils.PointFloat(585.3112!, 340.713!)
        Me.lblJIB7.Name = "lblJIB7"
        Me.lblJIB7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJIB7.SizeF = New System.Drawing.SizeF(55.88!, 60.96!)
        Me.lblJIB7.StylePriority.UseBorders = False
        Me.lblJIB7.StylePriority.UseBorderWidth = False
        Me.lblJIB7.StylePriority.UseFont = False
        Me.lblJIB7.StylePriority.UseTextAlignment = False
        Me.lblJIB7.Text = "8"
        Me.lblJIB7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB8
        '
        Me.lblJIB8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB8.BorderWidth = 1.0!
        Me.lblJIB8.Dpi = 254.0!
        Me.lblJIB8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB8.LocationFloat = New DevExpress.Utils.PointFloat(641.1909!, 340.713!)
        Me.lblJIB8.Name = "lblJIB8"
        Me.lblJIB8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJIB8.SizeF = New System.Drawing.SizeF(55.88!, 60.96!)
        Me.lblJIB8.StylePriority.UseBorders = False
        Me.lblJIB8.StylePriority.UseBorderWidth = False
        Me.lblJIB8.StylePriority.UseFont = False
        Me.lblJIB8.StylePriority.UseTextAlignment = False
        Me.lblJIB8.Text = "8"
        Me.lblJIB8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB9
        '
        Me.lblJIB9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB9.BorderWidth = 1.0!
        Me.lblJIB9.Dpi = 254.0!
        Me.lblJIB9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB9.LocationFloat = New DevExpress.Utils.PointFloat(697.0712!, 340.713!)
        Me.lblJIB9.Name = "lblJIB9"
        Me.lblJIB9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJIB9.SizeF = New System.Drawing.SizeF(55.88!, 60.96!)
        Me.lblJIB9.StylePriority.UseBorders = False
        Me.lblJIB9.StylePriority.UseBorderWidth = False
        Me.lblJIB9.StylePriority.UseFont = False
        Me.lblJIB9.StylePriority.UseTextAlignment = False
        Me.lblJIB9.Text = "8"
        Me.lblJIB9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB10
        '
        Me.lblJIB10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB10.BorderWidth = 1.0!
        Me.lblJIB10.Dpi = 254.0!
        Me.lblJIB10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB10.LocationFloat = New DevExpress.Utils.PointFloat(752.9516!, 340.713!)
        Me.lblJIB10.Name = "lblJIB10"
        Me.lblJIB10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJIB10.SizeF = New System.Drawing.SizeF(55.88!, 60.96!)
        Me.lblJIB10.StylePriority.UseBorders = False
        Me.lblJIB10.StylePriority.UseBorderWidth = False
        Me.lblJIB10.StylePriority.UseFont = False
        Me.lblJIB10.StylePriority.UseTextAlignment = False
        Me.lblJIB10.Text = "8"
        Me.lblJIB10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB11
        '
        Me.lblJIB11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB11.BorderWidth = 1.0!
        Me.lblJIB11.Dpi = 254.0!
        Me.lblJIB11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB11.LocationFloat = New DevExpress.Utils.PointFloat(808.8315!, 340.713!)
        Me.lblJIB11.Name = "lblJIB11"
        Me.lblJIB11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJIB11.SizeF = New System.Drawing.SizeF(55.88!, 60.96!)
        Me.lblJIB11.StylePriority.UseBorders = False
        Me.lblJIB11.StylePriority.UseBorderWidth = False
        Me.lblJIB11.StylePriority.UseFont = False
        Me.lblJIB11.StylePriority.UseTextAlignment = False
        Me.lblJIB11.Text = "8"
        Me.lblJIB11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB12
        '
        Me.lblJIB12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB12.BorderWidth = 1.0!
        Me.lblJIB12.Dpi = 254.0!
        Me.lblJIB12.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB12.LocationFloat = New DevExpress.Utils.PointFloat(864.7115!, 340.713!)
        Me.lblJIB12.Name = "lblJIB12"
        Me.lblJIB12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJIB12.SizeF = New System.Drawing.SizeF(55.88!, 60.96!)
        Me.lblJIB12.StylePriority.UseBorders = False
        Me.lblJIB12.StylePriority.UseBorderWidth = False
        Me.lblJIB12.StylePriority.UseFont = False
        Me.lblJIB12.StylePriority.UseTextAlignment = False
        Me.lblJIB12.Text = "8"
        Me.lblJIB12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB13
        '
        Me.lblJIB13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB13.BorderWidth = 1.0!
        Me.lblJIB13.Dpi = 254.0!
        Me.lblJIB13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB13.LocationFloat = New DevExpress.Utils.PointFloat(920.5917!, 340.713!)
        Me.lblJIB13.Name = "lblJIB13"
        Me.lblJIB13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblJIB13.SizeF = New System.Drawing.SizeF(55.88!, 60.96!)
        Me.lblJIB13.StylePriority.UseBorders = False
        Me.lblJIB13.StylePriority.UseBorderWidth = False
        Me.lblJIB13.StylePriority.UseFont = False
        Me.lblJIB13.StylePriority.UseTextAlignment = False
        Me.lblJIB13.Text = "8"
        Me.lblJIB13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(2148.841!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(583.1587!, 249.2022!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.Text = " "
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(380.9999!, 170.4622!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(1767.84!, 78.74004!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "drugim osnovama"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text103
        '
        Me.Text103.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text103.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text103.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text103.BorderWidth = 1.0!
        Me.Text103.CanGrow = False
        Me.Text103.Dpi = 254.0!
        Me.Text103.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text103.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Text103.Multiline = True
        Me.Text103.Name = "Text103"
        Me.Text103.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 15, 0, 254.0!)
        Me.Text103.SizeF = New System.Drawing.SizeF(381.0!, 249.2022!)
        Me.Text103.StylePriority.UseBorders = False
        Me.Text103.StylePriority.UseBorderWidth = False
        Me.Text103.StylePriority.UseFont = False
        Me.Text103.StylePriority.UsePadding = False
        Me.Text103.Text = "Bosna i Hercegovina" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FEDERACIJA BOSNE I HERCEGOVINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Federalno ministarstvo finan" & _
    "cija/finansija" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "POREZNA UPRAVA"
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
        Me.Text14.SizeF = New System.Drawing.SizeF(1767.84!, 86.64215!)
        Me.Text14.StylePriority.UseBorders = False
        Me.Text14.StylePriority.UseBorderWidth = False
        Me.Text14.StylePriority.UseTextAlignment = False
        Me.Text14.Text = "Obrazac JS - 3320"
        Me.Text14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtTitle
        '
        Me.txtTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTitle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTitle.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.txtTitle.Dpi = 254.0!
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.txtTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(381.0001!, 86.64215!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.SizeF = New System.Drawing.SizeF(1767.841!, 83.82!)
        Me.txtTitle.StylePriority.UseBorders = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "Prijava uplaćenih doprinosa za lica osigurana po"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text22
        '
        Me.Text22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Text22.Dpi = 254.0!
        Me.Text22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text22.LocationFloat = New DevExpress.Utils.PointFloat(1.040219!, 249.2022!)
        Me.Text22.Name = "Text22"
        Me.Text22.SizeF = New System.Drawing.SizeF(2730.96!, 54.42183!)
        Me.Text22.StylePriority.UseBorders = False
        Me.Text22.StylePriority.UseFont = False
        Me.Text22.StylePriority.UsePadding = False
        Me.Text22.StylePriority.UseTextAlignment = False
        Me.Text22.Text = "Prvi dio – Podaci o obvezniku uplate doprinosa"
        Me.Text22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text23
        '
        Me.Text23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text23.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text23.Dpi = 254.0!
        Me.Text23.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text23.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 411.4801!)
        Me.Text23.Name = "Text23"
        Me.Text23.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 5, 0, 254.0!)
        Me.Text23.SizeF = New System.Drawing.SizeF(430.0009!, 72.84848!)
        Me.Text23.StylePriority.UseBorders = False
        Me.Text23.StylePriority.UseFont = False
        Me.Text23.StylePriority.UsePadding = False
        Me.Text23.Text = "2) Naziv obveznika uplate doprinosa:"
        Me.Text23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text24
        '
        Me.Text24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text24.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text24.Dpi = 254.0!
        Me.Text24.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 484.3286!)
        Me.Text24.Name = "Text24"
        Me.Text24.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 5, 0, 254.0!)
        Me.Text24.SizeF = New System.Drawing.SizeF(461.7073!, 82.29138!)
        Me.Text24.StylePriority.UseBorders = False
        Me.Text24.StylePriority.UseFont = False
        Me.Text24.StylePriority.UsePadding = False
        Me.Text24.Text = "3) Adresa obveznika uplate doprinosa:"
        Me.Text24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text26
        '
        Me.Text26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text26.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text26.Dpi = 254.0!
        Me.Text26.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text26.LocationFloat = New DevExpress.Utils.PointFloat(1610.466!, 484.3286!)
        Me.Text26.Name = "Text26"
        Me.Text26.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 5, 0, 254.0!)
        Me.Text26.SizeF = New System.Drawing.SizeF(149.7185!, 82.29138!)
        Me.Text26.StylePriority.UseBorders = False
        Me.Text26.StylePriority.UseFont = False
        Me.Text26.StylePriority.UsePadding = False
        Me.Text26.Text = "7) Telefon:"
        Me.Text26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text27
        '
        Me.Text27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text27.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text27.Dpi = 254.0!
        Me.Text27.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text27.LocationFloat = New DevExpress.Utils.PointFloat(2220.266!, 327.6602!)
        Me.Text27.Name = "Text27"
        Me.Text27.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 5, 0, 254.0!)
        Me.Text27.SizeF = New System.Drawing.SizeF(511.7341!, 156.6685!)
        Me.Text27.StylePriority.UseBorders = False
        Me.Text27.StylePriority.UseFont = False
        Me.Text27.StylePriority.UsePadding = False
        Me.Text27.Text = "6) Period (mjesec/godina)"
        Me.Text27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text28
        '
        Me.Text28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text28.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text28.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text28.Dpi = 254.0!
        Me.Text28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text28.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 648.9116!)
        Me.Text28.Name = "Text28"
        Me.Text28.SizeF = New System.Drawing.SizeF(2732.0!, 44.98492!)
        Me.Text28.StylePriority.UseBorders = False
        Me.Text28.StylePriority.UseFont = False
        Me.Text28.StylePriority.UsePadding = False
        Me.Text28.StylePriority.UseTextAlignment = False
        Me.Text28.Text = "Drugi dio – Podaci o uplati doprinosa"
        Me.Text28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text29
        '
        Me.Text29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text29.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text29.Dpi = 254.0!
        Me.Text29.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text29.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 954.3173!)
        Me.Text29.Name = "Text29"
        Me.Text29.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 254.0!)
        Me.Text29.SizeF = New System.Drawing.SizeF(94.13872!, 80.23901!)
        Me.Text29.StylePriority.UseBorders = False
        Me.Text29.StylePriority.UsePadding = False
        Me.Text29.StylePriority.UseTextAlignment = False
        Me.Text29.Text = "R. Br. "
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
        Me.Text30.LocationFloat = New DevExpress.Utils.PointFloat(94.13864!, 954.3172!)
        Me.Text30.Name = "Text30"
        Me.Text30.SizeF = New System.Drawing.SizeF(627.089!, 80.23907!)
        Me.Text30.StylePriority.UseBorders = False
        Me.Text30.StylePriority.UseTextAlignment = False
        Me.Text30.Text = "JMB ili lični identifikacijski broj (za strance) "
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
        Me.Text31.LocationFloat = New DevExpress.Utils.PointFloat(721.2277!, 954.3172!)
        Me.Text31.Name = "Text31"
        Me.Text31.SizeF = New System.Drawing.SizeF(601.39!, 80.23932!)
        Me.Text31.StylePriority.UseBorders = False
        Me.Text31.StylePriority.UseTextAlignment = False
        Me.Text31.Text = "Prezime i ime"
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
        Me.Text32.LocationFloat = New DevExpress.Utils.PointFloat(1322.618!, 954.3174!)
        Me.Text32.Name = "Text32"
        Me.Text32.SizeF = New System.Drawing.SizeF(383.5559!, 80.23914!)
        Me.Text32.StylePriority.UseBorders = False
        Me.Text32.StylePriority.UseTextAlignment = False
        Me.Text32.Text = "Osnovica za doprinose"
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
        Me.Text33.LocationFloat = New DevExpress.Utils.PointFloat(1706.174!, 954.3174!)
        Me.Text33.Multiline = True
        Me.Text33.Name = "Text33"
        Me.Text33.SizeF = New System.Drawing.SizeF(429.1191!, 80.23901!)
        Me.Text33.StylePriority.UseBorders = False
        Me.Text33.StylePriority.UseTextAlignment = False
        Me.Text33.Text = "Iznos doprinosa za " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ZO"
        Me.Text33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text37
        '
        Me.Text37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text37.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text37.Dpi = 254.0!
        Me.Text37.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text37.LocationFloat = New DevExpress.Utils.PointFloat(2135.293!, 954.3174!)
        Me.Text37.Multiline = True
        Me.Text37.Name = "Text37"
        Me.Text37.SizeF = New System.Drawing.SizeF(295.6003!, 80.23901!)
        Me.Text37.StylePriority.UseBorders = False
        Me.Text37.StylePriority.UseTextAlignment = False
        Me.Text37.Text = "Iznos doprinosa za" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PIO/MIO"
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
        Me.Text38.LocationFloat = New DevExpress.Utils.PointFloat(2430.894!, 954.3174!)
        Me.Text38.Multiline = True
        Me.Text38.Name = "Text38"
        Me.Text38.SizeF = New System.Drawing.SizeF(301.1074!, 80.23901!)
        Me.Text38.StylePriority.UseBorders = False
        Me.Text38.StylePriority.UseTextAlignment = False
        Me.Text38.Text = "Općina" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "prebivališta"
        Me.Text38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtFirma
        '
        Me.txtFirma.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFirma.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtFirma.Dpi = 254.0!
        Me.txtFirma.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtFirma.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma.LocationFloat = New DevExpress.Utils.PointFloat(430.0009!, 411.4801!)
        Me.txtFirma.Name = "txtFirma"
        Me.txtFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(45, 0, 5, 0, 254.0!)
        Me.txtFirma.SizeF = New System.Drawing.SizeF(1180.465!, 72.84848!)
        Me.txtFirma.StylePriority.UseBorders = False
        Me.txtFirma.StylePriority.UsePadding = False
        Me.txtFirma.Text = "xtre nasrir d fgrgfd gerg gfdgdfg er fbrt hgfhfdghd5 tsgaertz fgshgrh"
        Me.txtFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtAdresa
        '
        Me.txtAdresa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAdresa.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtAdresa.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtAdresa.CanGrow = False
        Me.txtAdresa.Dpi = 254.0!
        Me.txtAdresa.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtAdresa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtAdresa.LocationFloat = New DevExpress.Utils.PointFloat(461.7073!, 484.3286!)
        Me.txtAdresa.Name = "txtAdresa"
        Me.txtAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(45, 0, 5, 0, 254.0!)
        Me.txtAdresa.SizeF = New System.Drawing.SizeF(1148.759!, 82.29138!)
        Me.txtAdresa.StylePriority.UseBorders = False
        Me.txtAdresa.StylePriority.UsePadding = False
        Me.txtAdresa.Text = "xtre nasrir d fgrgfd gerg gfdgdfg er fb guzfhfdghd5 tsgaertz fgshgrh"
        Me.txtAdresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel26, Me.XrLabel25, Me.XrLabel21, Me.Text10, Me.Text11, Me.Text12})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 246.3802!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrLabel26
        '
        Me.XrLabel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel26.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel26.Dpi = 254.0!
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(1425.275!, 93.27711!)
        Me.XrLabel26.Multiline = True
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(20, 0, 20, 0, 254.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(728.2039!, 153.1029!)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UsePadding = False
        Me.XrLabel26.Text = "Datum podnošenja prijave:"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel25.Dpi = 254.0!
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 46.63863!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(20, 0, 0, 0, 254.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(2732.0!, 46.63855!)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UsePadding = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "Potvrda predstavnika obveznika uplate doprinosa"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel21
        '
        Me.XrLabel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel21.Dpi = 254.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(2732.0!, 46.63855!)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UsePadding = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "Četvrti dio – Potvrda predaje"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text10
        '
        Me.Text10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text10.Dpi = 254.0!
        Me.Text10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 93.27711!)
        Me.Text10.Multiline = True
        Me.Text10.Name = "Text10"
        Me.Text10.Padding = New DevExpress.XtraPrinting.PaddingInfo(20, 0, 20, 0, 254.0!)
        Me.Text10.SizeF = New System.Drawing.SizeF(697.071!, 153.103!)
        Me.Text10.StylePriority.UseBorders = False
        Me.Text10.StylePriority.UseFont = False
        Me.Text10.StylePriority.UsePadding = False
        Me.Text10.Text = "Ime i prezime ovlaštenog lica," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "podnosioca prijave :"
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
        Me.Text11.LocationFloat = New DevExpress.Utils.PointFloat(697.071!, 93.27711!)
        Me.Text11.Multiline = True
        Me.Text11.Name = "Text11"
        Me.Text11.Padding = New DevExpress.XtraPrinting.PaddingInfo(20, 0, 20, 0, 254.0!)
        Me.Text11.SizeF = New System.Drawing.SizeF(728.2039!, 153.1029!)
        Me.Text11.StylePriority.UseBorders = False
        Me.Text11.StylePriority.UsePadding = False
        Me.Text11.Text = "Potpis ovlaštenog lica," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "obveznika uplate doprinosa:"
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
        Me.Text12.LocationFloat = New DevExpress.Utils.PointFloat(2153.479!, 93.27711!)
        Me.Text12.Name = "Text12"
        Me.Text12.Padding = New DevExpress.XtraPrinting.PaddingInfo(20, 0, 20, 0, 254.0!)
        Me.Text12.SizeF = New System.Drawing.SizeF(574.481!, 153.1028!)
        Me.Text12.StylePriority.UseBorders = False
        Me.Text12.StylePriority.UsePadding = False
        Me.Text12.StylePriority.UseTextAlignment = False
        Me.Text12.Text = "M.P."
        Me.Text12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        'UgovoriJS3320Report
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
        Me.Version = "20.2"
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
