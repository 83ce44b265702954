Partial Class PLSpecifikacijaRSGlavnaReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the VB Designer
    'It can be modified using the VB Designer.  
    'Do not modify using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PLSpecifikacijaRSGlavnaReport))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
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
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        '
        'txtU4
        '
        Me.txtU4.StylePriority.UseBorders = False
        Me.txtU4.StylePriority.UseFont = False
        Me.txtU4.StylePriority.UseTextAlignment = False
        Me.txtU4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel85
        '
        Me.XrLabel85.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel85.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel85.LocationFloat = New DevExpress.Utils.PointFloat(689.0004!, 79.62507!)
        Me.XrLabel85.Multiline = True
        Me.XrLabel85.Name = "XrLabel85"
        Me.XrLabel85.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel85.SizeF = New System.Drawing.SizeF(100.0!, 17.99998!)
        Me.XrLabel85.StylePriority.UseBorders = False
        Me.XrLabel85.StylePriority.UseFont = False
        Me.XrLabel85.StylePriority.UseTextAlignment = False
        Me.XrLabel85.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel84
        '
        Me.XrLabel84.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel84.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel84.LocationFloat = New DevExpress.Utils.PointFloat(589.0!, 79.62507!)
        Me.XrLabel84.Multiline = True
        Me.XrLabel84.Name = "XrLabel84"
        Me.XrLabel84.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel84.SizeF = New System.Drawing.SizeF(100.0!, 17.99998!)
        Me.XrLabel84.StylePriority.UseBorders = False
        Me.XrLabel84.StylePriority.UseFont = False
        Me.XrLabel84.StylePriority.UseTextAlignment = False
        Me.XrLabel84.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txt713113
        '
        Me.txt713113.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txt713113.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.POREZ")})
        Me.txt713113.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txt713113.LocationFloat = New DevExpress.Utils.PointFloat(489.0005!, 79.62507!)
        Me.txt713113.Multiline = True
        Me.txt713113.Name = "txt713113"
        Me.txt713113.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txt713113.SizeF = New System.Drawing.SizeF(99.99997!, 17.99998!)
        Me.txt713113.StylePriority.UseBorders = False
        Me.txt713113.StylePriority.UseFont = False
        Me.txt713113.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.IgnoreNullValues = True
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txt713113.Summary = XrSummary1
        Me.txt713113.Text = "txt713113"
        Me.txt713113.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txt712199
        '
        Me.txt712199.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txt712199.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.UKDOP")})
        Me.txt712199.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txt712199.LocationFloat = New DevExpress.Utils.PointFloat(389.0003!, 79.62507!)
        Me.txt712199.Multiline = True
        Me.txt712199.Name = "txt712199"
        Me.txt712199.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txt712199.SizeF = New System.Drawing.SizeF(100.0!, 17.99998!)
        Me.txt712199.StylePriority.UseBorders = False
        Me.txt712199.StylePriority.UseFont = False
        Me.txt712199.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.IgnoreNullValues = True
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txt712199.Summary = XrSummary4
        Me.txt712199.Text = "txt712199"
        Me.txt712199.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel202
        '
        Me.XrLabel202.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel202.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel202.LocationFloat = New DevExpress.Utils.PointFloat(989.0008!, 79.62507!)
        Me.XrLabel202.Name = "XrLabel202"
        Me.XrLabel202.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel202.SizeF = New System.Drawing.SizeF(99.99878!, 17.99991!)
        Me.XrLabel202.StylePriority.UseBorders = False
        Me.XrLabel202.StylePriority.UseFont = False
        Me.XrLabel202.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        Me.XrLabel202.Summary = XrSummary5
        Me.XrLabel202.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel201
        '
        Me.XrLabel201.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel201.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel201.LocationFloat = New DevExpress.Utils.PointFloat(789.0002!, 79.62507!)
        Me.XrLabel201.Name = "XrLabel201"
        Me.XrLabel201.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel201.SizeF = New System.Drawing.SizeF(99.99994!, 17.99991!)
        Me.XrLabel201.StylePriority.UseBorders = False
        Me.XrLabel201.StylePriority.UseFont = False
        Me.XrLabel201.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        Me.XrLabel201.Summary = XrSummary6
        Me.XrLabel201.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel180
        '
        Me.XrLabel180.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel180.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel180.LocationFloat = New DevExpress.Utils.PointFloat(19.79186!, 22.75003!)
        Me.XrLabel180.Multiline = True
        Me.XrLabel180.Name = "XrLabel180"
        Me.XrLabel180.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel180.SizeF = New System.Drawing.SizeF(196.8752!, 22.75!)
        Me.XrLabel180.StylePriority.UseBorders = False
        Me.XrLabel180.StylePriority.UseFont = False
        Me.XrLabel180.StylePriority.UseTextAlignment = False
        Me.XrLabel180.Text = "Ukupan iznos za sve zaposlene"
        Me.XrLabel180.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel179
        '
        Me.XrLabel179.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel179.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel179.LocationFloat = New DevExpress.Utils.PointFloat(19.79186!, 0.0!)
        Me.XrLabel179.Multiline = True
        Me.XrLabel179.Name = "XrLabel179"
        Me.XrLabel179.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel179.SizeF = New System.Drawing.SizeF(196.8753!, 22.75005!)
        Me.XrLabel179.StylePriority.UseBorders = False
        Me.XrLabel179.StylePriority.UseFont = False
        Me.XrLabel179.StylePriority.UseTextAlignment = False
        Me.XrLabel179.Text = "Ukupan iznos sa dodanih listova"
        Me.XrLabel179.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtU13
        '
        Me.txtU13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtU13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.POVRAT")})
        Me.txtU13.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtU13.LocationFloat = New DevExpress.Utils.PointFloat(783.3329!, 22.75003!)
        Me.txtU13.Name = "txtU13"
        Me.txtU13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtU13.SizeF = New System.Drawing.SizeF(74.16675!, 22.75001!)
        Me.txtU13.StylePriority.UseBorders = False
        Me.txtU13.StylePriority.UseFont = False
        Me.txtU13.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.IgnoreNullValues = True
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtU13.Summary = XrSummary7
        Me.txtU13.Text = "txtU13"
        Me.txtU13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtU12
        '
        Me.txtU12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtU12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.UMANJENJE")})
        Me.txtU12.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtU12.LocationFloat = New DevExpress.Utils.PointFloat(721.8749!, 22.75003!)
        Me.txtU12.Name = "txtU12"
        Me.txtU12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtU12.SizeF = New System.Drawing.SizeF(61.45801!, 22.75!)
        Me.txtU12.StylePriority.UseBorders = False
        Me.txtU12.StylePriority.UseFont = False
        Me.txtU12.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.IgnoreNullValues = True
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtU12.Summary = XrSummary8
        Me.txtU12.Text = "txtU12"
        Me.txtU12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtU14
        '
        Me.txtU14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtU14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.OSNOBRPOR")})
        Me.txtU14.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtU14.LocationFloat = New DevExpress.Utils.PointFloat(857.4997!, 22.75009!)
        Me.txtU14.Name = "txtU14"
        Me.txtU14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtU14.SizeF = New System.Drawing.SizeF(80.41675!, 22.74997!)
        Me.txtU14.StylePriority.UseBorders = False
        Me.txtU14.StylePriority.UseFont = False
        Me.txtU14.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:n2}"
        XrSummary9.IgnoreNullValues = True
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtU14.Summary = XrSummary9
        Me.txtU14.Text = "txtU14"
        Me.txtU14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtU16
        '
        Me.txtU16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtU16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.NETO")})
        Me.txtU16.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtU16.LocationFloat = New DevExpress.Utils.PointFloat(1008.583!, 22.75009!)
        Me.txtU16.Name = "txtU16"
        Me.txtU16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtU16.SizeF = New System.Drawing.SizeF(80.41693!, 22.74998!)
        Me.txtU16.StylePriority.UseBorders = False
        Me.txtU16.StylePriority.UseFont = False
        Me.txtU16.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:n2}"
        XrSummary10.IgnoreNullValues = True
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtU16.Summary = XrSummary10
        Me.txtU16.Text = "txtU16"
        Me.txtU16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtU15
        '
        Me.txtU15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtU15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.POREZ")})
        Me.txtU15.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtU15.LocationFloat = New DevExpress.Utils.PointFloat(937.9163!, 22.75009!)
        Me.txtU15.Name = "txtU15"
        Me.txtU15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtU15.SizeF = New System.Drawing.SizeF(70.66693!, 22.74998!)
        Me.txtU15.StylePriority.UseBorders = False
        Me.txtU15.StylePriority.UseFont = False
        Me.txtU15.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:n2}"
        XrSummary11.IgnoreNullValues = True
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtU15.Summary = XrSummary11
        Me.txtU15.Text = "txtU15"
        Me.txtU15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtU11
        '
        Me.txtU11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtU11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.OSNPOR")})
        Me.txtU11.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtU11.LocationFloat = New DevExpress.Utils.PointFloat(641.4579!, 22.75003!)
        Me.txtU11.Name = "txtU11"
        Me.txtU11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtU11.SizeF = New System.Drawing.SizeF(80.41675!, 22.74997!)
        Me.txtU11.StylePriority.UseBorders = False
        Me.txtU11.StylePriority.UseFont = False
        Me.txtU11.StylePriority.UseTextAlignment = False
        XrSummary12.FormatString = "{0:n2}"
        XrSummary12.IgnoreNullValues = True
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtU11.Summary = XrSummary12
        Me.txtU11.Text = "txtU11"
        Me.txtU11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtU7
        '
        Me.txtU7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtU7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.ZO")})
        Me.txtU7.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtU7.LocationFloat = New DevExpress.Utils.PointFloat(402.458!, 22.75003!)
        Me.txtU7.Name = "txtU7"
        Me.txtU7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtU7.SizeF = New System.Drawing.SizeF(59.75003!, 22.74997!)
        Me.txtU7.StylePriority.UseBorders = False
        Me.txtU7.StylePriority.UseFont = False
        Me.txtU7.StylePriority.UseTextAlignment = False
        XrSummary13.FormatString = "{0:n2}"
        XrSummary13.IgnoreNullValues = True
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtU7.Summary = XrSummary13
        Me.txtU7.Text = "txtU7"
        Me.txtU7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtU6
        '
        Me.txtU6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtU6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.PIO")})
        Me.txtU6.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtU6.LocationFloat = New DevExpress.Utils.PointFloat(342.708!, 22.75003!)
        Me.txtU6.Name = "txtU6"
        Me.txtU6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtU6.SizeF = New System.Drawing.SizeF(59.75!, 22.75!)
        Me.txtU6.StylePriority.UseBorders = False
        Me.txtU6.StylePriority.UseFont = False
        Me.txtU6.StylePriority.UseTextAlignment = False
        XrSummary14.FormatString = "{0:n2}"
        XrSummary14.IgnoreNullValues = True
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtU6.Summary = XrSummary14
        Me.txtU6.Text = "txtU6"
        Me.txtU6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtU8
        '
        Me.txtU8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtU8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.DZ")})
        Me.txtU8.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtU8.LocationFloat = New DevExpress.Utils.PointFloat(462.208!, 22.75003!)
        Me.txtU8.Name = "txtU8"
        Me.txtU8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtU8.SizeF = New System.Drawing.SizeF(59.74985!, 22.74997!)
        Me.txtU8.StylePriority.UseBorders = False
        Me.txtU8.StylePriority.UseFont = False
        Me.txtU8.StylePriority.UseTextAlignment = False
        XrSummary15.FormatString = "{0:n2}"
        XrSummary15.IgnoreNullValues = True
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtU8.Summary = XrSummary15
        Me.txtU8.Text = "txtU8"
        Me.txtU8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtU10
        '
        Me.txtU10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtU10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.UKDOP")})
        Me.txtU10.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtU10.LocationFloat = New DevExpress.Utils.PointFloat(581.7079!, 22.75003!)
        Me.txtU10.Name = "txtU10"
        Me.txtU10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtU10.SizeF = New System.Drawing.SizeF(59.75012!, 22.74997!)
        Me.txtU10.StylePriority.UseBorders = False
        Me.txtU10.StylePriority.UseFont = False
        Me.txtU10.StylePriority.UseTextAlignment = False
        XrSummary16.FormatString = "{0:n2}"
        XrSummary16.IgnoreNullValues = True
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtU10.Summary = XrSummary16
        Me.txtU10.Text = "txtU10"
        Me.txtU10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtU9
        '
        Me.txtU9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtU9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.ZN")})
        Me.txtU9.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtU9.LocationFloat = New DevExpress.Utils.PointFloat(521.958!, 22.75003!)
        Me.txtU9.Name = "txtU9"
        Me.txtU9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtU9.SizeF = New System.Drawing.SizeF(59.75!, 22.74997!)
        Me.txtU9.StylePriority.UseBorders = False
        Me.txtU9.StylePriority.UseFont = False
        Me.txtU9.StylePriority.UseTextAlignment = False
        XrSummary17.FormatString = "{0:n2}"
        XrSummary17.IgnoreNullValues = True
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtU9.Summary = XrSummary17
        Me.txtU9.Text = "txtU9"
        Me.txtU9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtU5
        '
        Me.txtU5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtU5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.BRUTO")})
        Me.txtU5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtU5.LocationFloat = New DevExpress.Utils.PointFloat(255.2084!, 22.75003!)
        Me.txtU5.Name = "txtU5"
        Me.txtU5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtU5.SizeF = New System.Drawing.SizeF(87.49962!, 22.75!)
        Me.txtU5.StylePriority.UseBorders = False
        Me.txtU5.StylePriority.UseFont = False
        Me.txtU5.StylePriority.UseTextAlignment = False
        XrSummary18.FormatString = "{0:n2}"
        XrSummary18.IgnoreNullValues = True
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtU5.Summary = XrSummary18
        Me.txtU5.Text = "txtU5"
        Me.txtU5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtDL16
        '
        Me.txtDL16.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtDL16.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtDL16.LocationFloat = New DevExpress.Utils.PointFloat(1008.583!, 0.0!)
        Me.txtDL16.Multiline = True
        Me.txtDL16.Name = "txtDL16"
        Me.txtDL16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDL16.SizeF = New System.Drawing.SizeF(80.41632!, 22.75003!)
        Me.txtDL16.StylePriority.UseBorders = False
        Me.txtDL16.StylePriority.UseFont = False
        Me.txtDL16.StylePriority.UseTextAlignment = False
        Me.txtDL16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtDL15
        '
        Me.txtDL15.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDL15.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtDL15.LocationFloat = New DevExpress.Utils.PointFloat(937.9164!, 0.0!)
        Me.txtDL15.Multiline = True
        Me.txtDL15.Name = "txtDL15"
        Me.txtDL15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDL15.SizeF = New System.Drawing.SizeF(70.66681!, 22.75003!)
        Me.txtDL15.StylePriority.UseBorders = False
        Me.txtDL15.StylePriority.UseFont = False
        Me.txtDL15.StylePriority.UseTextAlignment = False
        Me.txtDL15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtDL14
        '
        Me.txtDL14.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDL14.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtDL14.LocationFloat = New DevExpress.Utils.PointFloat(857.4998!, 0.0!)
        Me.txtDL14.Multiline = True
        Me.txtDL14.Name = "txtDL14"
        Me.txtDL14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDL14.SizeF = New System.Drawing.SizeF(80.41669!, 22.75003!)
        Me.txtDL14.StylePriority.UseBorders = False
        Me.txtDL14.StylePriority.UseFont = False
        Me.txtDL14.StylePriority.UseTextAlignment = False
        Me.txtDL14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtDL13
        '
        Me.txtDL13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDL13.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtDL13.LocationFloat = New DevExpress.Utils.PointFloat(783.3329!, 0.0!)
        Me.txtDL13.Multiline = True
        Me.txtDL13.Name = "txtDL13"
        Me.txtDL13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDL13.SizeF = New System.Drawing.SizeF(74.16675!, 22.75003!)
        Me.txtDL13.StylePriority.UseBorders = False
        Me.txtDL13.StylePriority.UseFont = False
        Me.txtDL13.StylePriority.UseTextAlignment = False
        Me.txtDL13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtDL12
        '
        Me.txtDL12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDL12.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtDL12.LocationFloat = New DevExpress.Utils.PointFloat(721.8749!, 0.0!)
        Me.txtDL12.Multiline = True
        Me.txtDL12.Name = "txtDL12"
        Me.txtDL12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDL12.SizeF = New System.Drawing.SizeF(61.45801!, 22.75003!)
        Me.txtDL12.StylePriority.UseBorders = False
        Me.txtDL12.StylePriority.UseFont = False
        Me.txtDL12.StylePriority.UseTextAlignment = False
        Me.txtDL12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtDL11
        '
        Me.txtDL11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDL11.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtDL11.LocationFloat = New DevExpress.Utils.PointFloat(641.4579!, 0.0!)
        Me.txtDL11.Multiline = True
        Me.txtDL11.Name = "txtDL11"
        Me.txtDL11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDL11.SizeF = New System.Drawing.SizeF(80.41705!, 22.75003!)
        Me.txtDL11.StylePriority.UseBorders = False
        Me.txtDL11.StylePriority.UseFont = False
        Me.txtDL11.StylePriority.UseTextAlignment = False
        Me.txtDL11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtDL10
        '
        Me.txtDL10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDL10.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtDL10.LocationFloat = New DevExpress.Utils.PointFloat(581.7079!, 0.0!)
        Me.txtDL10.Multiline = True
        Me.txtDL10.Name = "txtDL10"
        Me.txtDL10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDL10.SizeF = New System.Drawing.SizeF(59.74988!, 22.75003!)
        Me.txtDL10.StylePriority.UseBorders = False
        Me.txtDL10.StylePriority.UseFont = False
        Me.txtDL10.StylePriority.UseTextAlignment = False
        Me.txtDL10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtDL9
        '
        Me.txtDL9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDL9.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtDL9.LocationFloat = New DevExpress.Utils.PointFloat(521.9583!, 0.0!)
        Me.txtDL9.Multiline = True
        Me.txtDL9.Name = "txtDL9"
        Me.txtDL9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDL9.SizeF = New System.Drawing.SizeF(59.74988!, 22.75003!)
        Me.txtDL9.StylePriority.UseBorders = False
        Me.txtDL9.StylePriority.UseFont = False
        Me.txtDL9.StylePriority.UseTextAlignment = False
        Me.txtDL9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtDL8
        '
        Me.txtDL8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDL8.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtDL8.LocationFloat = New DevExpress.Utils.PointFloat(462.2081!, 0.0!)
        Me.txtDL8.Multiline = True
        Me.txtDL8.Name = "txtDL8"
        Me.txtDL8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDL8.SizeF = New System.Drawing.SizeF(59.74985!, 22.75003!)
        Me.txtDL8.StylePriority.UseBorders = False
        Me.txtDL8.StylePriority.UseFont = False
        Me.txtDL8.StylePriority.UseTextAlignment = False
        Me.txtDL8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtDL7
        '
        Me.txtDL7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDL7.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtDL7.LocationFloat = New DevExpress.Utils.PointFloat(402.4581!, 0.0!)
        Me.txtDL7.Multiline = True
        Me.txtDL7.Name = "txtDL7"
        Me.txtDL7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDL7.SizeF = New System.Drawing.SizeF(59.75003!, 22.75003!)
        Me.txtDL7.StylePriority.UseBorders = False
        Me.txtDL7.StylePriority.UseFont = False
        Me.txtDL7.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        Me.txtDL7.Summary = XrSummary3
        Me.txtDL7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtDL6
        '
        Me.txtDL6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDL6.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtDL6.LocationFloat = New DevExpress.Utils.PointFloat(342.7081!, 0.0!)
        Me.txtDL6.Multiline = True
        Me.txtDL6.Name = "txtDL6"
        Me.txtDL6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDL6.SizeF = New System.Drawing.SizeF(59.75003!, 22.75003!)
        Me.txtDL6.StylePriority.UseBorders = False
        Me.txtDL6.StylePriority.UseFont = False
        Me.txtDL6.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        Me.txtDL6.Summary = XrSummary2
        Me.txtDL6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtDL4
        '
        Me.txtDL4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDL4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtDL4.LocationFloat = New DevExpress.Utils.PointFloat(216.667!, 0.0!)
        Me.txtDL4.Multiline = True
        Me.txtDL4.Name = "txtDL4"
        Me.txtDL4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDL4.SizeF = New System.Drawing.SizeF(38.54138!, 22.75!)
        Me.txtDL4.StylePriority.UseBorders = False
        Me.txtDL4.StylePriority.UseFont = False
        Me.txtDL4.StylePriority.UseTextAlignment = False
        Me.txtDL4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel139
        '
        Me.XrLabel139.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel139.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel139.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-05!, 22.75003!)
        Me.XrLabel139.Multiline = True
        Me.XrLabel139.Name = "XrLabel139"
        Me.XrLabel139.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel139.SizeF = New System.Drawing.SizeF(19.79176!, 22.75!)
        Me.XrLabel139.StylePriority.UseBorders = False
        Me.XrLabel139.StylePriority.UseFont = False
        Me.XrLabel139.StylePriority.UseTextAlignment = False
        Me.XrLabel139.Text = "10"
        Me.XrLabel139.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel138
        '
        Me.XrLabel138.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel138.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel138.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-05!, 0.0!)
        Me.XrLabel138.Multiline = True
        Me.XrLabel138.Name = "XrLabel138"
        Me.XrLabel138.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel138.SizeF = New System.Drawing.SizeF(19.79175!, 22.75003!)
        Me.XrLabel138.StylePriority.UseBorders = False
        Me.XrLabel138.StylePriority.UseFont = False
        Me.XrLabel138.StylePriority.UseTextAlignment = False
        Me.XrLabel138.Text = "9"
        Me.XrLabel138.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel137
        '
        Me.XrLabel137.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel137.CanGrow = False
        Me.XrLabel137.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel137.LocationFloat = New DevExpress.Utils.PointFloat(905.1268!, 165.6251!)
        Me.XrLabel137.Multiline = True
        Me.XrLabel137.Name = "XrLabel137"
        Me.XrLabel137.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel137.SizeF = New System.Drawing.SizeF(183.873!, 133.458!)
        Me.XrLabel137.StylePriority.UseBorders = False
        Me.XrLabel137.StylePriority.UseFont = False
        Me.XrLabel137.StylePriority.UseTextAlignment = False
        Me.XrLabel137.Text = "Izjava:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pod moralnom, materijalnom i krivičnom odgovornošću, izjavljujem da su svi unešeni " &
    "podaci u ovoj prijavi potpuno tačni i vjerodostojni."
        Me.XrLabel137.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel136
        '
        Me.XrLabel136.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel136.CanGrow = False
        Me.XrLabel136.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel136.LocationFloat = New DevExpress.Utils.PointFloat(572.0003!, 165.6251!)
        Me.XrLabel136.Multiline = True
        Me.XrLabel136.Name = "XrLabel136"
        Me.XrLabel136.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel136.SizeF = New System.Drawing.SizeF(332.875!, 133.458!)
        Me.XrLabel136.StylePriority.UseBorders = False
        Me.XrLabel136.StylePriority.UseFont = False
        Me.XrLabel136.StylePriority.UseTextAlignment = False
        Me.XrLabel136.Text = resources.GetString("XrLabel136.Text")
        Me.XrLabel136.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel135
        '
        Me.XrLabel135.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel135.CanGrow = False
        Me.XrLabel135.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel135.LocationFloat = New DevExpress.Utils.PointFloat(286.0005!, 210.2084!)
        Me.XrLabel135.Multiline = True
        Me.XrLabel135.Name = "XrLabel135"
        Me.XrLabel135.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel135.SizeF = New System.Drawing.SizeF(285.9997!, 88.87474!)
        Me.XrLabel135.StylePriority.UseBorders = False
        Me.XrLabel135.StylePriority.UseFont = False
        Me.XrLabel135.StylePriority.UseTextAlignment = False
        Me.XrLabel135.Text = "Potpis poreskog službenika:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "___________________________________"
        Me.XrLabel135.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel132
        '
        Me.XrLabel132.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel132.CanGrow = False
        Me.XrLabel132.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel132.LocationFloat = New DevExpress.Utils.PointFloat(506.0003!, 187.9166!)
        Me.XrLabel132.Multiline = True
        Me.XrLabel132.Name = "XrLabel132"
        Me.XrLabel132.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel132.SizeF = New System.Drawing.SizeF(22.0!, 21.99998!)
        Me.XrLabel132.StylePriority.UseBorders = False
        Me.XrLabel132.StylePriority.UseFont = False
        Me.XrLabel132.StylePriority.UseTextAlignment = False
        Me.XrLabel132.Text = "0"
        Me.XrLabel132.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel131
        '
        Me.XrLabel131.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel131.CanGrow = False
        Me.XrLabel131.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel131.LocationFloat = New DevExpress.Utils.PointFloat(484.0002!, 187.9166!)
        Me.XrLabel131.Multiline = True
        Me.XrLabel131.Name = "XrLabel131"
        Me.XrLabel131.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel131.SizeF = New System.Drawing.SizeF(22.0!, 21.99998!)
        Me.XrLabel131.StylePriority.UseBorders = False
        Me.XrLabel131.StylePriority.UseFont = False
        Me.XrLabel131.StylePriority.UseTextAlignment = False
        Me.XrLabel131.Text = "2"
        Me.XrLabel131.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel134
        '
        Me.XrLabel134.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel134.CanGrow = False
        Me.XrLabel134.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel134.LocationFloat = New DevExpress.Utils.PointFloat(550.0002!, 187.9167!)
        Me.XrLabel134.Multiline = True
        Me.XrLabel134.Name = "XrLabel134"
        Me.XrLabel134.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel134.SizeF = New System.Drawing.SizeF(22.0!, 21.99998!)
        Me.XrLabel134.StylePriority.UseBorders = False
        Me.XrLabel134.StylePriority.UseFont = False
        Me.XrLabel134.StylePriority.UseTextAlignment = False

    End Sub

End Class
