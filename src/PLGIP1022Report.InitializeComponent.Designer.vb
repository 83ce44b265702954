Partial Class PLGIP1022Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    ' Note: The following procedure is required by the Report Designer
    ' You can modify the procedure below. Do not modify the procedure using the code editor.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PLGIP1022Report))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Field2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field56 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.txtGodina = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text103 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field53 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text58 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text59 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.PlateDataSet1 = New LineWin.PlateDataSet()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Field2, Me.Field3, Me.Field4, Me.Field5, Me.Field9, Me.Field10, Me.Field11, Me.Field12, Me.Field13, Me.Field14, Me.Field17, Me.Field18, Me.Field23, Me.Field24, Me.Field55, Me.Field56, Me.Field57})
        Me.Detail.HeightF = 18.0!
        Me.Detail.Name = "Detail"
        '
        'Field2
        '
        Me.Field2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F03_VRSTAISPLATE")})
        Me.Field2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field2.LocationFloat = New DevExpress.Utils.PointFloat(109.0!, 0.0!)
        Me.Field2.Name = "Field2"
        Me.Field2.SizeF = New System.Drawing.SizeF(54.00003!, 18.0!)
        Me.Field2.StylePriority.UseTextAlignment = False
        Me.Field2.Text = "Field2"
        Me.Field2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Field3
        '
        Me.Field3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F02_MJESECGODINA")})
        Me.Field3.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field3.LocationFloat = New DevExpress.Utils.PointFloat(53.0!, 0.0!)
        Me.Field3.Name = "Field3"
        Me.Field3.SizeF = New System.Drawing.SizeF(55.99997!, 18.0!)
        Me.Field3.StylePriority.UseTextAlignment = False
        Me.Field3.Text = "Field3"
        Me.Field3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Field4
        '
        Me.Field4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F01_MJESEC")})
        Me.Field4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Field4.Name = "Field4"
        Me.Field4.SizeF = New System.Drawing.SizeF(53.00002!, 18.0!)
        Me.Field4.StylePriority.UseTextAlignment = False
        Me.Field4.Text = "Field4"
        Me.Field4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Field5
        '
        Me.Field5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F17_DATUMISPLATE", "{0:dd.MM.yyyy}")})
        Me.Field5.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field5.LocationFloat = New DevExpress.Utils.PointFloat(992.9999!, 0.0!)
        Me.Field5.Name = "Field5"
        Me.Field5.SizeF = New System.Drawing.SizeF(76.0!, 18.0!)
        Me.Field5.StylePriority.UseTextAlignment = False
        Me.Field5.Text = "Field5"
        Me.Field5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Field9
        '
        Me.Field9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F16_NETONETO", "{0:n2}")})
        Me.Field9.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field9.LocationFloat = New DevExpress.Utils.PointFloat(922.0001!, 0.0!)
        Me.Field9.Name = "Field9"
        Me.Field9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field9.SizeF = New System.Drawing.SizeF(70.99982!, 18.0!)
        Me.Field9.StylePriority.UsePadding = False
        Me.Field9.StylePriority.UseTextAlignment = False
        Me.Field9.Text = "Field9"
        Me.Field9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field10
        '
        Me.Field10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F06_BRUTO", "{0:n2}")})
        Me.Field10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field10.LocationFloat = New DevExpress.Utils.PointFloat(295.0!, 0.0!)
        Me.Field10.Name = "Field10"
        Me.Field10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field10.SizeF = New System.Drawing.SizeF(69.99994!, 18.0!)
        Me.Field10.StylePriority.UsePadding = False
        Me.Field10.StylePriority.UseTextAlignment = False
        Me.Field10.Text = "Field10"
        Me.Field10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field11
        '
        Me.Field11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F07_PIO", "{0:n2}")})
        Me.Field11.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field11.LocationFloat = New DevExpress.Utils.PointFloat(364.9999!, 0.0!)
        Me.Field11.Name = "Field11"
        Me.Field11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field11.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.Field11.StylePriority.UsePadding = False
        Me.Field11.StylePriority.UseTextAlignment = False
        Me.Field11.Text = "Field11"
        Me.Field11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field12
        '
        Me.Field12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F08_ZDR", "{0:n2}")})
        Me.Field12.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field12.LocationFloat = New DevExpress.Utils.PointFloat(425.0001!, 0.0!)
        Me.Field12.Name = "Field12"
        Me.Field12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field12.SizeF = New System.Drawing.SizeF(62.0!, 18.0!)
        Me.Field12.StylePriority.UsePadding = False
        Me.Field12.StylePriority.UseTextAlignment = False
        Me.Field12.Text = "Field12"
        Me.Field12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field13
        '
        Me.Field13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F09_NEZ", "{0:n2}")})
        Me.Field13.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field13.LocationFloat = New DevExpress.Utils.PointFloat(487.0001!, 0.0!)
        Me.Field13.Name = "Field13"
        Me.Field13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field13.SizeF = New System.Drawing.SizeF(62.00012!, 18.0!)
        Me.Field13.StylePriority.UsePadding = False
        Me.Field13.StylePriority.UseTextAlignment = False
        Me.Field13.Text = "Field13"
        Me.Field13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field14
        '
        Me.Field14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F15_IZNOSPOREZA", "{0:n2}")})
        Me.Field14.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field14.LocationFloat = New DevExpress.Utils.PointFloat(860.0!, 0.0!)
        Me.Field14.Name = "Field14"
        Me.Field14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field14.SizeF = New System.Drawing.SizeF(62.00006!, 18.0!)
        Me.Field14.StylePriority.UsePadding = False
        Me.Field14.StylePriority.UseTextAlignment = False
        Me.Field14.Text = "Field14"
        Me.Field14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field17
        '
        Me.Field17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F11_NETOPRIJEPOR", "{0:n2}")})
        Me.Field17.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field17.LocationFloat = New DevExpress.Utils.PointFloat(613.0001!, 0.0!)
        Me.Field17.Name = "Field17"
        Me.Field17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field17.SizeF = New System.Drawing.SizeF(63.0!, 18.0!)
        Me.Field17.StylePriority.UsePadding = False
        Me.Field17.StylePriority.UseTextAlignment = False
        Me.Field17.Text = "Field17"
        Me.Field17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field18
        '
        Me.Field18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field18.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F13_IZNOSODBITKA", "{0:n2}")})
        Me.Field18.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field18.LocationFloat = New DevExpress.Utils.PointFloat(734.0!, 0.0!)
        Me.Field18.Name = "Field18"
        Me.Field18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field18.SizeF = New System.Drawing.SizeF(62.0!, 18.0!)
        Me.Field18.StylePriority.UsePadding = False
        Me.Field18.StylePriority.UseTextAlignment = False
        Me.Field18.Text = "Field18"
        Me.Field18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field23
        '
        Me.Field23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field23.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F04_IZNOSNOVCA", "{0:n2}")})
        Me.Field23.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field23.LocationFloat = New DevExpress.Utils.PointFloat(163.0!, 0.0!)
        Me.Field23.Name = "Field23"
        Me.Field23.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field23.SizeF = New System.Drawing.SizeF(68.0!, 18.0!)
        Me.Field23.StylePriority.UsePadding = False
        Me.Field23.StylePriority.UseTextAlignment = False
        Me.Field23.Text = "Field23"
        Me.Field23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field24
        '
        Me.Field24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field24.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F05_IZNOSSTVARI", "{0:n2}")})
        Me.Field24.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field24.LocationFloat = New DevExpress.Utils.PointFloat(231.0!, 0.0!)
        Me.Field24.Name = "Field24"
        Me.Field24.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field24.SizeF = New System.Drawing.SizeF(64.0!, 18.0!)
        Me.Field24.StylePriority.UsePadding = False
        Me.Field24.StylePriority.UseTextAlignment = False
        Me.Field24.Text = "Field24"
        Me.Field24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field55
        '
        Me.Field55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field55.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field55.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field55.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F10_DOPRUKUPNO", "{0:n2}")})
        Me.Field55.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field55.LocationFloat = New DevExpress.Utils.PointFloat(549.0001!, 0.0!)
        Me.Field55.Name = "Field55"
        Me.Field55.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field55.SizeF = New System.Drawing.SizeF(64.0!, 18.0!)
        Me.Field55.StylePriority.UsePadding = False
        Me.Field55.StylePriority.UseTextAlignment = False
        Me.Field55.Text = "Field55"
        Me.Field55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field56
        '
        Me.Field56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field56.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field56.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field56.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F14_OSNOVICAPOREZA", "{0:n2}")})
        Me.Field56.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field56.LocationFloat = New DevExpress.Utils.PointFloat(796.0!, 0.0!)
        Me.Field56.Name = "Field56"
        Me.Field56.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field56.SizeF = New System.Drawing.SizeF(64.0!, 18.0!)
        Me.Field56.StylePriority.UsePadding = False
        Me.Field56.StylePriority.UseTextAlignment = False
        Me.Field56.Text = "Field56"
        Me.Field56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field57
        '
        Me.Field57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field57.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field57.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field57.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F12_KOEFODBITKA", "{0:n2}")})
        Me.Field57.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field57.LocationFloat = New DevExpress.Utils.PointFloat(676.0001!, 0.0!)
        Me.Field57.Name = "Field57"
        Me.Field57.SizeF = New System.Drawing.SizeF(57.99994!, 18.0!)
        Me.Field57.StylePriority.UseTextAlignment = False
        Me.Field57.Text = "Field57"
        Me.Field57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtGodina, Me.XrLine2, Me.XrLine1, Me.XrLabel1, Me.Text103, Me.Text21, Me.Text22, Me.Text5, Me.Text3, Me.Text19, Me.Text4, Me.Text6, Me.txtFirma1, Me.Text23, Me.txtFirma2, Me.Text24, Me.txtFirma3, Me.Text25, Me.Text26, Me.Text27, Me.Field50, Me.Field51, Me.Field53, Me.Field54, Me.Text28, Me.Text7, Me.Text20, Me.Text8, Me.Text29, Me.Text54, Me.Text55, Me.Text9, Me.Text30, Me.Text10, Me.Text31, Me.Text11, Me.Text32, Me.Text12, Me.Text35, Me.Text13, Me.Text36, Me.Text14, Me.Text37, Me.Text15, Me.Text38, Me.Text16, Me.Text39, Me.Text17, Me.Text40, Me.Text18, Me.Text41, Me.Text33, Me.Text43, Me.Text52, Me.Text44, Me.Text42, Me.Text47, Me.Text51, Me.Text46})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("JMB", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WholePage
        Me.GroupHeader1.HeightF = 363.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 0, 0, 0, 100.0!)
        Me.GroupHeader1.StylePriority.UsePadding = False
        '
        'txtGodina
        '
        Me.txtGodina.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.txtGodina.BorderWidth = 2.0!
        Me.txtGodina.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtGodina.LocationFloat = New DevExpress.Utils.PointFloat(743.0!, 67.00001!)
        Me.txtGodina.Name = "txtGodina"
        Me.txtGodina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtGodina.SizeF = New System.Drawing.SizeF(131.0001!, 32.99999!)
        Me.txtGodina.StylePriority.UseBorders = False
        Me.txtGodina.StylePriority.UseBorderWidth = False
        Me.txtGodina.StylePriority.UseFont = False
        Me.txtGodina.StylePriority.UseTextAlignment = False
        Me.txtGodina.Text = "Godina"
        Me.txtGodina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine2
        '
        Me.XrLine2.BackColor = System.Drawing.Color.Black
        Me.XrLine2.BorderWidth = 2.0!
        Me.XrLine2.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine2.LineWidth = 2.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 130.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(2.0!, 124.0!)
        Me.XrLine2.StylePriority.UseBackColor = False
        Me.XrLine2.StylePriority.UseBorderWidth = False
        '
        'XrLine1
        '
        Me.XrLine1.BackColor = System.Drawing.Color.Black
        Me.XrLine1.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine1.LineWidth = 2.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(1066.917!, 130.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(2.0!, 124.0!)
        Me.XrLine1.StylePriority.UseBackColor = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.BorderWidth = 2.0!
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(874.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(195.0!, 100.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseBorderWidth = False
        Me.XrLabel1.Text = " "
        '
        'Text103
        '
        Me.Text103.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text103.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text103.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.Text103.BorderWidth = 2.0!
        Me.Text103.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text103.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Text103.Multiline = True
        Me.Text103.Name = "Text103"
        Me.Text103.SizeF = New System.Drawing.SizeF(163.0!, 100.0!)
        Me.Text103.StylePriority.UseBorders = False
        Me.Text103.StylePriority.UseBorderWidth = False
        Me.Text103.StylePriority.UseTextAlignment = False
        Me.Text103.Text = "Bosna i Hercegovina" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FEDERACIJA BOSNE I HERCEGOVINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Federalno m" &
    "inistarstvo financija/finansija" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "POREZNA UPRAVA "
        Me.Text103.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text21
        '
        Me.Text21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text21.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.Text21.BorderWidth = 2.0!
        Me.Text21.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text21.LocationFloat = New DevExpress.Utils.PointFloat(163.0!, 0.0!)
        Me.Text21.Name = "Text21"
        Me.Text21.SizeF = New System.Drawing.SizeF(580.0!, 30.0!)
        Me.Text21.StylePriority.UseBorders = False
        Me.Text21.StylePriority.UseBorderWidth = False
        Me.Text21.StylePriority.UseTextAlignment = False
        Me.Text21.Text = "Obrazac SYNOLIA - 1022"
        Me.Text21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text22
        '
        Me.Text22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text22.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Text22.BorderWidth = 2.0!
        Me.Text22.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Text22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text22.LocationFloat = New DevExpress.Utils.PointFloat(163.0!, 30.0!)
        Me.Text22.Name = "Text22"
        Me.Text22.SizeF = New System.Drawing.SizeF(580.0!, 37.0!)
        Me.Text22.StylePriority.UseBorders = False
        Me.Text22.StylePriority.UseBorderWidth = False
        Me.Text22.StylePriority.UseTextAlignment = False
        Me.Text22.Text = "Godišnji izvještaj o ukupno isplaćenim "
        Me.Text22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text5
        '
        Me.Text5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text5.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Text5.BorderWidth = 2.0!
        Me.Text5.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Text5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text5.LocationFloat = New DevExpress.Utils.PointFloat(163.0!, 67.00001!)
        Me.Text5.Name = "Text5"
        Me.Text5.SizeF = New System.Drawing.SizeF(580.0!, 33.0!)
        Me.Text5.StylePriority.UseBorders = False
        Me.Text5.StylePriority.UseBorderWidth = False
        Me.Text5.StylePriority.UseTextAlignment = False
        Me.Text5.Text = "plaćama i drugim ličnim primanjima"
        Me.Text5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text3
        '
        Me.Text3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.Text3.BorderWidth = 2.0!
        Me.Text3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text3.LocationFloat = New DevExpress.Utils.PointFloat(743.0!, 0.0!)
        Me.Text3.Name = "Text3"
        Me.Text3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Text3.SizeF = New System.Drawing.SizeF(131.0!, 30.0!)
        Me.Text3.StylePriority.UseBorders = False
        Me.Text3.StylePriority.UseBorderWidth = False
        Me.Text3.StylePriority.UsePadding = False
        Me.Text3.StylePriority.UseTextAlignment = False
        Me.Text3.Text = "Porezna godina"
        Me.Text3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text19
        '
        Me.Text19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text19.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Text19.BorderWidth = 2.0!
        Me.Text19.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text19.LocationFloat = New DevExpress.Utils.PointFloat(742.9999!, 30.0!)
        Me.Text19.Name = "Text19"
        Me.Text19.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 100.0!)
        Me.Text19.SizeF = New System.Drawing.SizeF(131.0001!, 37.0!)
        Me.Text19.StylePriority.UseBorders = False
        Me.Text19.StylePriority.UseBorderWidth = False
        Me.Text19.StylePriority.UseFont = False
        Me.Text19.StylePriority.UsePadding = False
        Me.Text19.StylePriority.UseTextAlignment = False
        Me.Text19.Text = "1/1 - 31/12"
        Me.Text19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text4
        '
        Me.Text4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text4.BorderWidth = 2.0!
        Me.Text4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.0!)
        Me.Text4.Name = "Text4"
        Me.Text4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 6, 0, 100.0!)
        Me.Text4.SizeF = New System.Drawing.SizeF(1069.0!, 30.0!)
        Me.Text4.StylePriority.UseBorders = False
        Me.Text4.StylePriority.UseBorderWidth = False
        Me.Text4.StylePriority.UsePadding = False
        Me.Text4.StylePriority.UseTextAlignment = False
        Me.Text4.Text = "Dio  1 - Podaci o poslodavcu/isplatiocu i poreznom obvezniku"
        Me.Text4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text6
        '
        Me.Text6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text6.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text6.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 130.0!)
        Me.Text6.Name = "Text6"
        Me.Text6.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 0, 0, 0, 100.0!)
        Me.Text6.SizeF = New System.Drawing.SizeF(528.5418!, 20.0!)
        Me.Text6.StylePriority.UsePadding = False
        Me.Text6.StylePriority.UseTextAlignment = False
        Me.Text6.Text = "1) JIB/JMB poslodavca/isplatioca"
        Me.Text6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtFirma1
        '
        Me.txtFirma1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFirma1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtFirma1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFirma1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma1.LocationFloat = New DevExpress.Utils.PointFloat(1.999998!, 150.0!)
        Me.txtFirma1.Name = "txtFirma1"
        Me.txtFirma1.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.txtFirma1.SizeF = New System.Drawing.SizeF(528.5417!, 21.0!)
        Me.txtFirma1.StylePriority.UseBorders = False
        Me.txtFirma1.StylePriority.UsePadding = False
        Me.txtFirma1.StylePriority.UseTextAlignment = False
        Me.txtFirma1.Text = "txtFirma1"
        Me.txtFirma1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text23
        '
        Me.Text23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text23.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text23.LocationFloat = New DevExpress.Utils.PointFloat(1.999998!, 171.0!)
        Me.Text23.Name = "Text23"
        Me.Text23.SizeF = New System.Drawing.SizeF(528.5418!, 21.0!)
        Me.Text23.StylePriority.UseTextAlignment = False
        Me.Text23.Text = "2) Naziv"
        Me.Text23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtFirma2
        '
        Me.txtFirma2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFirma2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtFirma2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFirma2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma2.LocationFloat = New DevExpress.Utils.PointFloat(1.999978!, 192.0!)
        Me.txtFirma2.Name = "txtFirma2"
        Me.txtFirma2.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.txtFirma2.SizeF = New System.Drawing.SizeF(528.5417!, 21.0!)
        Me.txtFirma2.StylePriority.UseBorders = False
        Me.txtFirma2.StylePriority.UsePadding = False
        Me.txtFirma2.StylePriority.UseTextAlignment = False
        Me.txtFirma2.Text = "txtFirma2"
        Me.txtFirma2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text24
        '
        Me.Text24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text24.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text24.LocationFloat = New DevExpress.Utils.PointFloat(1.999998!, 213.0!)
        Me.Text24.Name = "Text24"
        Me.Text24.SizeF = New System.Drawing.SizeF(528.5417!, 20.00002!)
        Me.Text24.StylePriority.UseTextAlignment = False
        Me.Text24.Text = "3) Adresa sjedišta"
        Me.Text24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtFirma3
        '
        Me.txtFirma3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFirma3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFirma3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma3.LocationFloat = New DevExpress.Utils.PointFloat(1.999998!, 233.0!)
        Me.txtFirma3.Name = "txtFirma3"
        Me.txtFirma3.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.txtFirma3.SizeF = New System.Drawing.SizeF(528.5417!, 21.0!)
        Me.txtFirma3.StylePriority.UsePadding = False
        Me.txtFirma3.StylePriority.UseTextAlignment = False
        Me.txtFirma3.Text = "txtFirma3"
        Me.txtFirma3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text25
        '
        Me.Text25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text25.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Text25.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text25.LocationFloat = New DevExpress.Utils.PointFloat(530.5417!, 130.0!)
        Me.Text25.Name = "Text25"
        Me.Text25.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 0, 0, 0, 100.0!)
        Me.Text25.SizeF = New System.Drawing.SizeF(536.3749!, 20.0!)
        Me.Text25.StylePriority.UseBorders = False
        Me.Text25.StylePriority.UsePadding = False
        Me.Text25.StylePriority.UseTextAlignment = False
        Me.Text25.Text = "4) JMB zaposlenika"
        Me.Text25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text26
        '
        Me.Text26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text26.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Text26.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text26.LocationFloat = New DevExpress.Utils.PointFloat(530.5417!, 171.0!)
        Me.Text26.Name = "Text26"
        Me.Text26.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 0, 0, 0, 100.0!)
        Me.Text26.SizeF = New System.Drawing.SizeF(325.4583!, 20.99995!)
        Me.Text26.StylePriority.UseBorders = False
        Me.Text26.StylePriority.UsePadding = False
        Me.Text26.StylePriority.UseTextAlignment = False
        Me.Text26.Text = "5) Prezime i Ime"
        Me.Text26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text27
        '
        Me.Text27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text27.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Text27.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text27.LocationFloat = New DevExpress.Utils.PointFloat(530.5417!, 213.0!)
        Me.Text27.Name = "Text27"
        Me.Text27.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 0, 0, 0, 100.0!)
        Me.Text27.SizeF = New System.Drawing.SizeF(325.4583!, 20.0!)
        Me.Text27.StylePriority.UseBorders = False
        Me.Text27.StylePriority.UsePadding = False
        Me.Text27.StylePriority.UseTextAlignment = False
        Me.Text27.Text = "6) Adresa prebivališta"
        Me.Text27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Field50
        '
        Me.Field50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field50.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field50.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field50.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_Obrazac1022.JMB")})
        Me.Field50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Field50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field50.LocationFloat = New DevExpress.Utils.PointFloat(530.5417!, 150.0!)
        Me.Field50.Name = "Field50"
        Me.Field50.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.Field50.SizeF = New System.Drawing.SizeF(536.3749!, 21.0!)
        Me.Field50.StylePriority.UseBorders = False
        Me.Field50.StylePriority.UsePadding = False
        Me.Field50.StylePriority.UseTextAlignment = False
        Me.Field50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Field51
        '
        Me.Field51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field51.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field51.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field51.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.IMEPREZIME")})
        Me.Field51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Field51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field51.LocationFloat = New DevExpress.Utils.PointFloat(530.5417!, 192.0!)
        Me.Field51.Name = "Field51"
        Me.Field51.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.Field51.SizeF = New System.Drawing.SizeF(536.3749!, 21.0!)
        Me.Field51.StylePriority.UseBorders = False
        Me.Field51.StylePriority.UsePadding = False
        Me.Field51.StylePriority.UseTextAlignment = False
        Me.Field51.Text = "Field51"
        Me.Field51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Field53
        '
        Me.Field53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field53.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field53.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Field53.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_Obrazac1022.ADRESA")})
        Me.Field53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Field53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field53.LocationFloat = New DevExpress.Utils.PointFloat(530.5417!, 233.0!)
        Me.Field53.Name = "Field53"
        Me.Field53.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.Field53.SizeF = New System.Drawing.SizeF(315.4583!, 21.0!)
        Me.Field53.StylePriority.UseBorders = False
        Me.Field53.StylePriority.UsePadding = False
        Me.Field53.StylePriority.UseTextAlignment = False
        Me.Field53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Field54
        '
        Me.Field54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field54.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field54.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DS_Obrazac1022.GRAD")})
        Me.Field54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Field54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field54.LocationFloat = New DevExpress.Utils.PointFloat(846.0001!, 233.0!)
        Me.Field54.Name = "Field54"
        Me.Field54.SizeF = New System.Drawing.SizeF(220.9166!, 21.0!)
        Me.Field54.StylePriority.UseTextAlignment = False
        Me.Field54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text28
        '
        Me.Text28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text28.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text28.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text28.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 254.0!)
        Me.Text28.Name = "Text28"
        Me.Text28.SizeF = New System.Drawing.SizeF(1069.0!, 24.0!)
        Me.Text28.StylePriority.UseBorders = False
        Me.Text28.StylePriority.UseTextAlignment = False
        Me.Text28.Text = "Dio  2 - Podaci o prihodima, doprinosima i porezu"
        Me.Text28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text7
        '
        Me.Text7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text7.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 278.0!)
        Me.Text7.Name = "Text7"
        Me.Text7.SizeF = New System.Drawing.SizeF(53.00002!, 16.0!)
        Me.Text7.StylePriority.UseBorders = False
        Me.Text7.StylePriority.UseTextAlignment = False
        Me.Text7.Text = "1)"
        Me.Text7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text20
        '
        Me.Text20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text20.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text20.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text20.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 294.0!)
        Me.Text20.Name = "Text20"
        Me.Text20.SizeF = New System.Drawing.SizeF(53.00002!, 68.99997!)
        Me.Text20.StylePriority.UseBorders = False
        Me.Text20.Text = "Mjesec isplate"
        Me.Text20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text8
        '
        Me.Text8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text8.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text8.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text8.LocationFloat = New DevExpress.Utils.PointFloat(53.0!, 278.0!)
        Me.Text8.Name = "Text8"
        Me.Text8.SizeF = New System.Drawing.SizeF(55.99998!, 16.0!)
        Me.Text8.StylePriority.UseBorders = False
        Me.Text8.StylePriority.UseTextAlignment = False
        Me.Text8.Text = "2)"
        Me.Text8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text29
        '
        Me.Text29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text29.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text29.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text29.LocationFloat = New DevExpress.Utils.PointFloat(53.00003!, 294.0!)
        Me.Text29.Name = "Text29"
        Me.Text29.SizeF = New System.Drawing.SizeF(55.99994!, 68.99997!)
        Me.Text29.StylePriority.UseBorders = False
        Me.Text29.Text = "Isplata za mjesec i godinu"
        Me.Text29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text54
        '
        Me.Text54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text54.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text54.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text54.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text54.LocationFloat = New DevExpress.Utils.PointFloat(109.0!, 278.0!)
        Me.Text54.Name = "Text54"
        Me.Text54.SizeF = New System.Drawing.SizeF(54.00003!, 16.0!)
        Me.Text54.StylePriority.UseBorders = False
        Me.Text54.StylePriority.UseTextAlignment = False
        Me.Text54.Text = "3)"
        Me.Text54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text55
        '
        Me.Text55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text55.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text55.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text55.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text55.LocationFloat = New DevExpress.Utils.PointFloat(109.0!, 294.0!)
        Me.Text55.Name = "Text55"
        Me.Text55.SizeF = New System.Drawing.SizeF(54.00003!, 68.99994!)
        Me.Text55.StylePriority.UseBorders = False
        Me.Text55.Text = "Vrsta isplate"
        Me.Text55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text9
        '
        Me.Text9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text9.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text9.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text9.LocationFloat = New DevExpress.Utils.PointFloat(163.0!, 278.0!)
        Me.Text9.Name = "Text9"
        Me.Text9.SizeF = New System.Drawing.SizeF(67.99989!, 16.0!)
        Me.Text9.StylePriority.UseBorders = False
        Me.Text9.StylePriority.UseTextAlignment = False
        Me.Text9.Text = "4)"
        Me.Text9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text30
        '
        Me.Text30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text30.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text30.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text30.LocationFloat = New DevExpress.Utils.PointFloat(163.0!, 294.0!)
        Me.Text30.Name = "Text30"
        Me.Text30.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 0, 0, 100.0!)
        Me.Text30.SizeF = New System.Drawing.SizeF(67.99988!, 68.99994!)
        Me.Text30.StylePriority.UseBorders = False
        Me.Text30.StylePriority.UsePadding = False
        Me.Text30.Text = "Iznos prihoda u novcu"
        Me.Text30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text10
        '
        Me.Text10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text10.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text10.LocationFloat = New DevExpress.Utils.PointFloat(230.9999!, 278.0!)
        Me.Text10.Name = "Text10"
        Me.Text10.SizeF = New System.Drawing.SizeF(63.99997!, 16.0!)
        Me.Text10.StylePriority.UseBorders = False
        Me.Text10.StylePriority.UseTextAlignment = False
        Me.Text10.Text = "5)"
        Me.Text10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text31
        '
        Me.Text31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text31.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text31.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text31.LocationFloat = New DevExpress.Utils.PointFloat(230.9999!, 294.0!)
        Me.Text31.Name = "Text31"
        Me.Text31.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.Text31.SizeF = New System.Drawing.SizeF(64.0!, 68.99994!)
        Me.Text31.StylePriority.UseBorders = False
        Me.Text31.StylePriority.UsePadding = False
        Me.Text31.Text = "Iznos prihoda u stvarima ili uslugama"
        Me.Text31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text11
        '
        Me.Text11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text11.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text11.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text11.LocationFloat = New DevExpress.Utils.PointFloat(294.9999!, 278.0!)
        Me.Text11.Name = "Text11"
        Me.Text11.SizeF = New System.Drawing.SizeF(70.0!, 16.0!)
        Me.Text11.StylePriority.UseBorders = False
        Me.Text11.StylePriority.UseTextAlignment = False
        Me.Text11.Text = "6)"
        Me.Text11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text32
        '
        Me.Text32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text32.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text32.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text32.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text32.LocationFloat = New DevExpress.Utils.PointFloat(294.9999!, 294.0!)
        Me.Text32.Name = "Text32"
        Me.Text32.SizeF = New System.Drawing.SizeF(69.99994!, 68.99988!)
        Me.Text32.StylePriority.UseBorders = False
        Me.Text32.Text = "Bruto plaća / naknada"
        Me.Text32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text12
        '
        Me.Text12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text12.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text12.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text12.LocationFloat = New DevExpress.Utils.PointFloat(364.9998!, 278.0!)
        Me.Text12.Name = "Text12"
        Me.Text12.SizeF = New System.Drawing.SizeF(60.0!, 16.0!)
        Me.Text12.StylePriority.UseBorders = False
        Me.Text12.StylePriority.UseTextAlignment = False
        Me.Text12.Text = "7)"
        Me.Text12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text35
        '
        Me.Text35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text35.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text35.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text35.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text35.LocationFloat = New DevExpress.Utils.PointFloat(364.9998!, 294.0!)
        Me.Text35.Name = "Text35"
        Me.Text35.SizeF = New System.Drawing.SizeF(60.0!, 68.99991!)
        Me.Text35.StylePriority.UseBorders = False
        Me.Text35.Text = "Iznos za penzijsko i invalidsko osiguranje 17%"
        Me.Text35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text13
        '
        Me.Text13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text13.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text13.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text13.LocationFloat = New DevExpress.Utils.PointFloat(425.0001!, 277.9999!)
        Me.Text13.Name = "Text13"
        Me.Text13.SizeF = New System.Drawing.SizeF(62.0!, 16.0!)
        Me.Text13.StylePriority.UseBorders = False
        Me.Text13.StylePriority.UseTextAlignment = False
        Me.Text13.Text = "8)"
        Me.Text13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text36
        '
        Me.Text36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text36.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text36.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text36.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text36.LocationFloat = New DevExpress.Utils.PointFloat(425.0001!, 293.9999!)
        Me.Text36.Name = "Text36"
        Me.Text36.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.Text36.SizeF = New System.Drawing.SizeF(62.0!, 68.99988!)
        Me.Text36.StylePriority.UseBorders = False
        Me.Text36.StylePriority.UsePadding = False
        Me.Text36.Text = "Iznos za zdravstveno osiguranje 12,5%"
        Me.Text36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text14
        '
        Me.Text14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text14.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text14.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text14.LocationFloat = New DevExpress.Utils.PointFloat(487.0001!, 277.9999!)
        Me.Text14.Name = "Text14"
        Me.Text14.SizeF = New System.Drawing.SizeF(61.99997!, 16.0!)
        Me.Text14.StylePriority.UseBorders = False
        Me.Text14.StylePriority.UseTextAlignment = False
        Me.Text14.Text = "9)"
        Me.Text14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text37
        '
        Me.Text37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text37.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text37.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text37.LocationFloat = New DevExpress.Utils.PointFloat(487.0001!, 294.0!)
        Me.Text37.Name = "Text37"
        Me.Text37.SizeF = New System.Drawing.SizeF(62.0!, 68.99988!)
        Me.Text37.StylePriority.UseBorders = False
        Me.Text37.Text = "Iznos za osiguranje od nezaposle - nosti 1,5%"
        Me.Text37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text15
        '
        Me.Text15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text15.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text15.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text15.LocationFloat = New DevExpress.Utils.PointFloat(549.0001!, 277.9999!)
        Me.Text15.Name = "Text15"
        Me.Text15.SizeF = New System.Drawing.SizeF(63.99982!, 16.0!)
        Me.Text15.StylePriority.UseBorders = False
        Me.Text15.StylePriority.UseTextAlignment = False
        Me.Text15.Text = "10)"
        Me.Text15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text38
        '
        Me.Text38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text38.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text38.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text38.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text38.LocationFloat = New DevExpress.Utils.PointFloat(549.0001!, 294.0!)
        Me.Text38.Name = "Text38"
        Me.Text38.SizeF = New System.Drawing.SizeF(64.0!, 68.99991!)
        Me.Text38.StylePriority.UseBorders = False
        Me.Text38.Text = "Ukupni doprinosi 31%  (7+8+9)"
        Me.Text38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text16
        '
        Me.Text16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text16.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text16.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text16.LocationFloat = New DevExpress.Utils.PointFloat(612.9999!, 277.9999!)
        Me.Text16.Name = "Text16"
        Me.Text16.SizeF = New System.Drawing.SizeF(62.99994!, 16.00003!)
        Me.Text16.StylePriority.UseBorders = False
        Me.Text16.StylePriority.UseTextAlignment = False
        Me.Text16.Text = "11)"
        Me.Text16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text39
        '
        Me.Text39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text39.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text39.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text39.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text39.LocationFloat = New DevExpress.Utils.PointFloat(612.9999!, 294.0!)
        Me.Text39.Name = "Text39"
        Me.Text39.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.Text39.SizeF = New System.Drawing.SizeF(63.0!, 68.99988!)
        Me.Text39.StylePriority.UseBorders = False
        Me.Text39.StylePriority.UsePadding = False
        Me.Text39.Text = "Plaća /naknada bez doprinosa  (6-10)"
        Me.Text39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text17
        '
        Me.Text17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text17.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text17.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text17.LocationFloat = New DevExpress.Utils.PointFloat(675.9999!, 278.0!)
        Me.Text17.Name = "Text17"
        Me.Text17.SizeF = New System.Drawing.SizeF(58.00006!, 16.0!)
        Me.Text17.StylePriority.UseBorders = False
        Me.Text17.StylePriority.UseTextAlignment = False
        Me.Text17.Text = "12)"
        Me.Text17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text40
        '
        Me.Text40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text40.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text40.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text40.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text40.LocationFloat = New DevExpress.Utils.PointFloat(675.9999!, 294.0!)
        Me.Text40.Name = "Text40"
        Me.Text40.SizeF = New System.Drawing.SizeF(58.0!, 68.99988!)
        Me.Text40.StylePriority.UseBorders = False
        Me.Text40.Text = "Faktor ličnih odbitaka prema poreznoj kartici"
        Me.Text40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text18
        '
        Me.Text18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text18.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text18.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text18.LocationFloat = New DevExpress.Utils.PointFloat(734.0!, 278.0!)
        Me.Text18.Name = "Text18"
        Me.Text18.SizeF = New System.Drawing.SizeF(62.00006!, 16.00003!)
        Me.Text18.StylePriority.UseBorders = False
        Me.Text18.StylePriority.UseTextAlignment = False
        Me.Text18.Text = "13)"
        Me.Text18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text41
        '
        Me.Text41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text41.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text41.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text41.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text41.LocationFloat = New DevExpress.Utils.PointFloat(734.0!, 294.0!)
        Me.Text41.Name = "Text41"
        Me.Text41.SizeF = New System.Drawing.SizeF(62.0!, 68.99991!)
        Me.Text41.StylePriority.UseBorders = False
        Me.Text41.Text = "Iznos ličnog odbitka     (12 x 300 KM)"
        Me.Text41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text33
        '
        Me.Text33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text33.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text33.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text33.LocationFloat = New DevExpress.Utils.PointFloat(796.0001!, 278.0!)
        Me.Text33.Name = "Text33"
        Me.Text33.SizeF = New System.Drawing.SizeF(63.99988!, 16.0!)
        Me.Text33.StylePriority.UseBorders = False
        Me.Text33.StylePriority.UseTextAlignment = False
        Me.Text33.Text = "14)"
        Me.Text33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text43
        '
        Me.Text43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text43.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text43.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text43.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text43.LocationFloat = New DevExpress.Utils.PointFloat(796.0!, 294.0!)
        Me.Text43.Name = "Text43"
        Me.Text43.SizeF = New System.Drawing.SizeF(64.0!, 68.99994!)
        Me.Text43.StylePriority.UseBorders = False
        Me.Text43.Text = "Osnovica poreza (11-13)"
        Me.Text43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text52
        '
        Me.Text52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text52.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text52.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text52.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text52.LocationFloat = New DevExpress.Utils.PointFloat(860.0!, 278.0!)
        Me.Text52.Name = "Text52"
        Me.Text52.SizeF = New System.Drawing.SizeF(61.99994!, 16.0!)
        Me.Text52.StylePriority.UseBorders = False
        Me.Text52.StylePriority.UseTextAlignment = False
        Me.Text52.Text = "15)"
        Me.Text52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text44
        '
        Me.Text44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text44.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text44.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text44.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text44.LocationFloat = New DevExpress.Utils.PointFloat(860.0!, 294.0!)
        Me.Text44.Name = "Text44"
        Me.Text44.SizeF = New System.Drawing.SizeF(62.00006!, 68.99994!)
        Me.Text44.StylePriority.UseBorders = False
        Me.Text44.Text = "Iznos uplaćenog poreza (14x0,1)"
        Me.Text44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text42
        '
        Me.Text42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text42.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text42.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text42.LocationFloat = New DevExpress.Utils.PointFloat(921.9999!, 278.0!)
        Me.Text42.Name = "Text42"
        Me.Text42.SizeF = New System.Drawing.SizeF(71.0!, 15.99994!)
        Me.Text42.StylePriority.UseBorders = False
        Me.Text42.StylePriority.UseTextAlignment = False
        Me.Text42.Text = "16)"
        Me.Text42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text47
        '
        Me.Text47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text47.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text47.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text47.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text47.LocationFloat = New DevExpress.Utils.PointFloat(992.9999!, 278.0!)
        Me.Text47.Name = "Text47"
        Me.Text47.SizeF = New System.Drawing.SizeF(75.91693!, 16.0!)
        Me.Text47.StylePriority.UseBorders = False
        Me.Text47.StylePriority.UseTextAlignment = False
        Me.Text47.Text = "17)"
        Me.Text47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text51
        '
        Me.Text51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text51.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text51.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text51.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text51.LocationFloat = New DevExpress.Utils.PointFloat(922.0001!, 294.0!)
        Me.Text51.Name = "Text51"
        Me.Text51.SizeF = New System.Drawing.SizeF(70.99982!, 68.99988!)
        Me.Text51.StylePriority.UseBorders = False
        Me.Text51.Text = "Neto plaća / naknada za isplatu (11-15)"
        Me.Text51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text46
        '
        Me.Text46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text46.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text46.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text46.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text46.LocationFloat = New DevExpress.Utils.PointFloat(992.9999!, 294.0!)
        Me.Text46.Name = "Text46"
        Me.Text46.SizeF = New System.Drawing.SizeF(75.91681!, 68.99994!)
        Me.Text46.StylePriority.UseBorders = False
        Me.Text46.Text = "Datum izvršene uplate"
        Me.Text46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2})
        Me.GroupFooter1.HeightF = 20.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBandExceptLastEntry
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(53.00003!, 20.0!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.Text = " "
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(53.0!, 0.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(55.99997!, 20.0!)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.Text = " "
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(109.0!, 0.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(54.00003!, 20.0!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.Text = " "
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(992.9999!, 0.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(75.91687!, 20.0!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.Text = " "
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F16_NETONETO")})
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(922.0001!, 0.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(70.99969!, 20.0!)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel14.Summary = XrSummary1
        Me.XrLabel14.Text = "XrLabel14"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F14_OSNOVICAPOREZA")})
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(796.0001!, 0.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(63.99994!, 20.0!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel13.Summary = XrSummary2
        Me.XrLabel13.Text = "XrLabel13"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F15_IZNOSPOREZA")})
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(859.9999!, 0.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(62.00012!, 20.0!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel12.Summary = XrSummary3
        Me.XrLabel12.Text = "XrLabel12"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F13_IZNOSODBITKA")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(734.0!, 0.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(62.0!, 20.0!)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel11.Summary = XrSummary4
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(676.0001!, 0.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(57.99982!, 20.0!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.Text = " "
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F11_NETOPRIJEPOR")})
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(613.0001!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(63.0!, 20.0!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel9.Summary = XrSummary5
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F10_DOPRUKUPNO")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(549.0002!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(63.99969!, 20.0!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel8.Summary = XrSummary6
        Me.XrLabel8.Text = "XrLabel8"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F09_NEZ")})
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(487.0001!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(62.00009!, 20.0!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel7.Summary = XrSummary7
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F08_ZDR")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(424.9999!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(62.00015!, 20.0!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel6.Summary = XrSummary8
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F07_PIO")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(364.9999!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(59.99997!, 20.0!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:n2}"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel5.Summary = XrSummary9
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F06_BRUTO")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(295.0!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(69.99994!, 20.0!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:n2}"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel4.Summary = XrSummary10
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F05_IZNOSSTVARI")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(230.9999!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(64.00012!, 20.0!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:n2}"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel3.Summary = XrSummary11
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F04_IZNOSNOVCA")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(163.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(67.99989!, 20.0!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        XrSummary12.FormatString = "{0:n2}"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel2.Summary = XrSummary12
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Text2
        '
        Me.Text2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Text2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text2.LocationFloat = New DevExpress.Utils.PointFloat(1.999982!, 0.0!)
        Me.Text2.Name = "Text2"
        Me.Text2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 4, 0, 100.0!)
        Me.Text2.SizeF = New System.Drawing.SizeF(1064.917!, 25.29161!)
        Me.Text2.StylePriority.UseBorders = False
        Me.Text2.StylePriority.UsePadding = False
        Me.Text2.Text = "Dio  3 - Izjava poslodavca / isplatitelja"
        Me.Text2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text57
        '
        Me.Text57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text57.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text57.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text57.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text57.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.29161!)
        Me.Text57.Name = "Text57"
        Me.Text57.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 0, 4, 0, 100.0!)
        Me.Text57.SizeF = New System.Drawing.SizeF(575.0!, 37.00002!)
        Me.Text57.StylePriority.UseBorders = False
        Me.Text57.StylePriority.UsePadding = False
        Me.Text57.Text = resources.GetString("Text57.Text")
        Me.Text57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text58
        '
        Me.Text58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text58.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text58.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text58.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text58.LocationFloat = New DevExpress.Utils.PointFloat(575.0!, 25.29161!)
        Me.Text58.Name = "Text58"
        Me.Text58.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 0, 4, 0, 100.0!)
        Me.Text58.SizeF = New System.Drawing.SizeF(271.0!, 37.00002!)
        Me.Text58.StylePriority.UseBorders = False
        Me.Text58.StylePriority.UsePadding = False
        Me.Text58.Text = "Potpis poslodavca / isplatioca"
        Me.Text58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text59
        '
        Me.Text59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text59.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text59.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text59.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text59.LocationFloat = New DevExpress.Utils.PointFloat(846.0001!, 25.29161!)
        Me.Text59.Name = "Text59"
        Me.Text59.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 0, 4, 0, 100.0!)
        Me.Text59.SizeF = New System.Drawing.SizeF(222.9168!, 37.00002!)
        Me.Text59.StylePriority.UseBorders = False
        Me.Text59.StylePriority.UsePadding = False
        Me.Text59.Text = "Datum:"
        Me.Text59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.HeightF = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Visible = False
        '
        'PageHeader
        '
        Me.PageHeader.HeightF = 0.5000008!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'ReportFooter
        '
        Me.ReportFooter.HeightF = 4.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Text2, Me.Text57, Me.Text58, Me.Text59})
        Me.PageFooter.HeightF = 62.29165!
        Me.PageFooter.Name = "PageFooter"
        '
        'PlateDataSet1
        '
        Me.PlateDataSet1.DataSetName = "PlateDataSet"
        Me.PlateDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 50.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 50.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'PLGIP1022Report
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.GroupHeader1, Me.GroupFooter1, Me.ReportHeader, Me.PageHeader, Me.ReportFooter, Me.PageFooter, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "SYNOLIA1022"
        Me.DataSource = Me.PlateDataSet1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PageHeight = 826
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
