Partial Public Class AL1450Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Microsoft Windows Forms Designer
    'It can be modified using the Microsoft Windows Forms Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'XrLabel124
        '
        Me.XrLabel124.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel124.ForeColor = System.Drawing.Color.Green
        Me.XrLabel124.LocationFloat = New DevExpress.Utils.PointFloat(197.646!, 654.5409!)
        Me.XrLabel124.Name = "XrLabel124"
        Me.XrLabel124.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel124.SizeF = New System.Drawing.SizeF(177.8535!, 20.70825!)
        Me.XrLabel124.StylePriority.UseBorderColor = False
        Me.XrLabel124.StylePriority.UseBorders = False
        Me.XrLabel124.StylePriority.UseFont = False
        Me.XrLabel124.StylePriority.UseForeColor = False
        Me.XrLabel124.StylePriority.UsePadding = False
        Me.XrLabel124.StylePriority.UseTextAlignment = False
        Me.XrLabel124.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel123
        '
        Me.XrLabel123.BorderColor = System.Drawing.Color.Green
        Me.XrLabel123.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel123.CanGrow = False
        Me.XrLabel123.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel123.ForeColor = System.Drawing.Color.Green
        Me.XrLabel123.LocationFloat = New DevExpress.Utils.PointFloat(375.4995!, 654.5409!)
        Me.XrLabel123.Name = "XrLabel123"
        Me.XrLabel123.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel123.SizeF = New System.Drawing.SizeF(146.3178!, 20.70825!)
        Me.XrLabel123.StylePriority.UseBorderColor = False
        Me.XrLabel123.StylePriority.UseBorders = False
        Me.XrLabel123.StylePriority.UseFont = False
        Me.XrLabel123.StylePriority.UseForeColor = False
        Me.XrLabel123.StylePriority.UsePadding = False
        Me.XrLabel123.StylePriority.UseTextAlignment = False
        Me.XrLabel123.Text = "Pečat i potpis nalogodavca"
        Me.XrLabel123.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel122
        '
        Me.XrLabel122.BorderColor = System.Drawing.Color.Green
        Me.XrLabel122.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel122.CanGrow = False
        Me.XrLabel122.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel122.ForeColor = System.Drawing.Color.Green
        Me.XrLabel122.LocationFloat = New DevExpress.Utils.PointFloat(40.79889!, 654.5409!)
        Me.XrLabel122.Name = "XrLabel122"
        Me.XrLabel122.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel122.SizeF = New System.Drawing.SizeF(156.8471!, 20.70825!)
        Me.XrLabel122.StylePriority.UseBorderColor = False
        Me.XrLabel122.StylePriority.UseBorders = False
        Me.XrLabel122.StylePriority.UseFont = False
        Me.XrLabel122.StylePriority.UseForeColor = False
        Me.XrLabel122.StylePriority.UsePadding = False
        Me.XrLabel122.StylePriority.UseTextAlignment = False
        Me.XrLabel122.Text = "Mjesto i datum"
        Me.XrLabel122.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel121
        '
        Me.XrLabel121.BorderColor = System.Drawing.Color.Green
        Me.XrLabel121.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)  _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel121.CanGrow = False
        Me.XrLabel121.ForeColor = System.Drawing.Color.Green
        Me.XrLabel121.LocationFloat = New DevExpress.Utils.PointFloat(545.5626!, 551.7911!)
        Me.XrLabel121.Name = "XrLabel121"
        Me.XrLabel121.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel121.SizeF = New System.Drawing.SizeF(23.95831!, 157.7079!)
        Me.XrLabel121.StylePriority.UseBorderColor = False
        Me.XrLabel121.StylePriority.UseBorders = False
        Me.XrLabel121.StylePriority.UseForeColor = False
        Me.XrLabel121.StylePriority.UseTextAlignment = False
        Me.XrLabel121.Text = "15"
        Me.XrLabel121.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel120
        '
        Me.XrLabel120.BorderColor = System.Drawing.Color.Green
        Me.XrLabel120.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)  _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel120.CanGrow = False
        Me.XrLabel120.ForeColor = System.Drawing.Color.Green
        Me.XrLabel120.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 551.7911!)
        Me.XrLabel120.Name = "XrLabel120"
        Me.XrLabel120.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel120.SizeF = New System.Drawing.SizeF(23.95833!, 123.458!)
        Me.XrLabel120.StylePriority.UseBorderColor = False
        Me.XrLabel120.StylePriority.UseBorders = False
        Me.XrLabel120.StylePriority.UseForeColor = False
        Me.XrLabel120.StylePriority.UseTextAlignment = False
        Me.XrLabel120.Text = "14"
        Me.XrLabel120.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel119
        '
        Me.XrLabel119.CanGrow = False
        Me.XrLabel119.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.14A")})
        Me.XrLabel119.LocationFloat = New DevExpress.Utils.PointFloat(23.9583!, 572.4993!)
        Me.XrLabel119.Name = "XrLabel119"
        Me.XrLabel119.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel119.SizeF = New System.Drawing.SizeF(521.6033!, 59.45837!)
        Me.XrLabel119.Text = "XrLabel119"
        '
        'XrLabel118
        '
        Me.XrLabel118.BorderColor = System.Drawing.Color.Green
        Me.XrLabel118.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel118.CanGrow = False
        Me.XrLabel118.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel118.ForeColor = System.Drawing.Color.Green
        Me.XrLabel118.LocationFloat = New DevExpress.Utils.PointFloat(23.95833!, 551.7911!)
        Me.XrLabel118.Name = "XrLabel118"
        Me.XrLabel118.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel118.SizeF = New System.Drawing.SizeF(521.6043!, 20.70825!)
        Me.XrLabel118.StylePriority.UseBorderColor = False
        Me.XrLabel118.StylePriority.UseBorders = False
        Me.XrLabel118.StylePriority.UseFont = False
        Me.XrLabel118.StylePriority.UseForeColor = False
        Me.XrLabel118.StylePriority.UsePadding = False
        Me.XrLabel118.StylePriority.UseTextAlignment = False
        Me.XrLabel118.Text = "PRIMJEDBA:"
        Me.XrLabel118.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel117
        '
        Me.XrLabel117.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel117.BorderColor = System.Drawing.Color.Green
        Me.XrLabel117.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)  _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel117.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.13F2")})
        Me.XrLabel117.LocationFloat = New DevExpress.Utils.PointFloat(621.6043!, 517.5411!)
        Me.XrLabel117.Name = "XrLabel117"
        Me.XrLabel117.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 6, 0, 0, 100.0!)
        Me.XrLabel117.SizeF = New System.Drawing.SizeF(125.3957!, 34.24994!)
        Me.XrLabel117.StylePriority.UseBackColor = False
        Me.XrLabel117.StylePriority.UseBorderColor = False
        Me.XrLabel117.StylePriority.UseBorders = False
        Me.XrLabel117.StylePriority.UsePadding = False
        Me.XrLabel117.StylePriority.UseTextAlignment = False
        Me.XrLabel117.Text = "XrLabel117"
        Me.XrLabel117.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel116
        '
        Me.XrLabel116.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel116.BorderColor = System.Drawing.Color.Green
        Me.XrLabel116.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)  _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel116.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.13F1")})
        Me.XrLabel116.LocationFloat = New DevExpress.Utils.PointFloat(621.6039!, 483.2911!)
        Me.XrLabel116.Name = "XrLabel116"
        Me.XrLabel116.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 6, 0, 0, 100.0!)
        Me.XrLabel116.SizeF = New System.Drawing.SizeF(125.3958!, 34.24991!)
        Me.XrLabel116.StylePriority.UseBackColor = False
        Me.XrLabel116.StylePriority.UseBorderColor = False
        Me.XrLabel116.StylePriority.UseBorders = False
        Me.XrLabel116.StylePriority.UsePadding = False
        Me.XrLabel116.StylePriority.UseTextAlignment = False
        Me.XrLabel116.Text = "XrLabel116"
        Me.XrLabel116.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel115
        '
        Me.XrLabel115.BorderColor = System.Drawing.Color.Green
        Me.XrLabel115.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)  _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel115.CanGrow = False
        Me.XrLabel115.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel115.ForeColor = System.Drawing.Color.Green
        Me.XrLabel115.LocationFloat = New DevExpress.Utils.PointFloat(621.6043!, 449.0411!)
        Me.XrLabel115.Name = "XrLabel115"
        Me.XrLabel115.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel115.SizeF = New System.Drawing.SizeF(125.3957!, 34.24994!)
        Me.XrLabel115.StylePriority.UseBorderColor = False
        Me.XrLabel115.StylePriority.UseBorders = False
        Me.XrLabel115.StylePriority.UseFont = False
        Me.XrLabel115.StylePriority.UseForeColor = False
        Me.XrLabel115.StylePriority.UsePadding = False
        Me.XrLabel115.StylePriority.UseTextAlignment = False
        Me.XrLabel115.Text = "Iznos u valuti"
        Me.XrLabel115.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel114
        '
        Me.XrLabel114.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel114.BorderColor = System.Drawing.Color.Green
        Me.XrLabel114.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel114.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.13E2")})
        Me.XrLabel114.LocationFloat = New DevExpress.Utils.PointFloat(545.5617!, 517.5408!)
        Me.XrLabel114.Name = "XrLabel114"
        Me.XrLabel114.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel114.SizeF = New System.Drawing.SizeF(76.04205!, 34.24982!)
        Me.XrLabel114.StylePriority.UseBackColor = False
        Me.XrLabel114.StylePriority.UseBorderColor = False
        Me.XrLabel114.StylePriority.UseBorders = False
        Me.XrLabel114.StylePriority.UseTextAlignment = False
        Me.XrLabel114.Text = "XrLabel114"
        Me.XrLabel114.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel113
        '
        Me.XrLabel113.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel113.BorderColor = System.Drawing.Color.Green
        Me.XrLabel113.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel113.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.13E1")})
        Me.XrLabel113.LocationFloat = New DevExpress.Utils.PointFloat(545.5618!, 483.2909!)
        Me.XrLabel113.Name = "XrLabel113"
        Me.XrLabel113.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel113.SizeF = New System.Drawing.SizeF(76.04205!, 34.24997!)
        Me.XrLabel113.StylePriority.UseBackColor = False
        Me.XrLabel113.StylePriority.UseBorderColor = False
        Me.XrLabel113.StylePriority.UseBorders = False
        Me.XrLabel113.StylePriority.UseTextAlignment = False
        Me.XrLabel113.Text = "XrLabel113"
        Me.XrLabel113.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel112
        '
        Me.XrLabel112.BorderColor = System.Drawing.Color.Green
        Me.XrLabel112.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel112.CanGrow = False
        Me.XrLabel112.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel112.ForeColor = System.Drawing.Color.Green
        Me.XrLabel112.LocationFloat = New DevExpress.Utils.PointFloat(545.5626!, 449.0409!)
        Me.XrLabel112.Name = "XrLabel112"
        Me.XrLabel112.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel112.SizeF = New System.Drawing.SizeF(76.04175!, 34.24994!)
        Me.XrLabel112.StylePriority.UseBorderColor = False
        Me.XrLabel112.StylePriority.UseBorders = False
        Me.XrLabel112.StylePriority.UseFont = False
        Me.XrLabel112.StylePriority.UseForeColor = False
        Me.XrLabel112.StylePriority.UsePadding = False
        Me.XrLabel112.StylePriority.UseTextAlignment = False
        Me.XrLabel112.Text = "Izvor sredstava"
        Me.XrLabel112.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel111
        '
        Me.XrLabel111.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel111.BorderColor = System.Drawing.Color.Green
        Me.XrLabel111.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel111.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.13D2")})
        Me.XrLabel111.LocationFloat = New DevExpress.Utils.PointFloat(469.5198!, 517.5408!)
        Me.XrLabel111.Name = "XrLabel111"
        Me.XrLabel111.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel111.SizeF = New System.Drawing.SizeF(76.04184!, 34.24982!)
        Me.XrLabel111.StylePriority.UseBackColor = False
        Me.XrLabel111.StylePriority.UseBorderColor = False
        Me.XrLabel111.StylePriority.UseBorders = False
        Me.XrLabel111.StylePriority.UseTextAlignment = False
        Me.XrLabel111.Text = "XrLabel111"
        Me.XrLabel111.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel110
        '
        Me.XrLabel110.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel110.BorderColor = System.Drawing.Color.Green
        Me.XrLabel110.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel110.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.13D1")})
        Me.XrLabel110.LocationFloat = New DevExpress.Utils.PointFloat(469.52!, 483.2908!)
        Me.XrLabel110.Name = "XrLabel110"
        Me.XrLabel110.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel110.SizeF = New System.Drawing.SizeF(76.04178!, 34.24997!)
        Me.XrLabel110.StylePriority.UseBackColor = False
        Me.XrLabel110.StylePriority.UseBorderColor = False
        Me.XrLabel110.StylePriority.UseBorders = False
        Me.XrLabel110.StylePriority.UseTextAlignment = False
        Me.XrLabel110.Text = "XrLabel110"
        Me.XrLabel110.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel109
        '
        Me.XrLabel109.BorderColor = System.Drawing.Color.Green
        Me.XrLabel109.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel109.CanGrow = False
        Me.XrLabel109.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel109.ForeColor = System.Drawing.Color.Green
        Me.XrLabel109.LocationFloat = New DevExpress.Utils.PointFloat(469.5208!, 449.0409!)
        Me.XrLabel109.Name = "XrLabel109"
        Me.XrLabel109.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel109.SizeF = New System.Drawing.SizeF(76.04175!, 34.24994!)
        Me.XrLabel109.StylePriority.UseBorderColor = False
        Me.XrLabel109.StylePriority.UseBorders = False
        Me.XrLabel109.StylePriority.UseFont = False
        Me.XrLabel109.StylePriority.UseForeColor = False
        Me.XrLabel109.StylePriority.UsePadding = False
        Me.XrLabel109.StylePriority.UseTextAlignment = False
        Me.XrLabel109.Text = "Režim"
        Me.XrLabel109.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel108
        '
        Me.XrLabel108.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel108.BorderColor = System.Drawing.Color.Green
        Me.XrLabel108.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel108.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.13C2")})
        Me.XrLabel108.LocationFloat = New DevExpress.Utils.PointFloat(369.5198!, 517.5408!)
        Me.XrLabel108.Name = "XrLabel108"
        Me.XrLabel108.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel108.SizeF = New System.Drawing.SizeF(100.0!, 34.24982!)
        Me.XrLabel108.StylePriority.UseBackColor = False
        Me.XrLabel108.StylePriority.UseBorderColor = False
        Me.XrLabel108.StylePriority.UseBorders = False
        Me.XrLabel108.StylePriority.UseTextAlignment = False
        Me.XrLabel108.Text = "XrLabel108"
        Me.XrLabel108.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel107
        '
        Me.XrLabel107.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel107.BorderColor = System.Drawing.Color.Green
        Me.XrLabel107.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel107.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.13C1")})
        Me.XrLabel107.LocationFloat = New DevExpress.Utils.PointFloat(369.52!, 483.2908!)
        Me.XrLabel107.Name = "XrLabel107"
        Me.XrLabel107.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel107.SizeF = New System.Drawing.SizeF(100.0!, 34.25!)
        Me.XrLabel107.StylePriority.UseBackColor = False
        Me.XrLabel107.StylePriority.UseBorderColor = False
        Me.XrLabel107.StylePriority.UseBorders = False
        Me.XrLabel107.StylePriority.UseTextAlignment = False
        Me.XrLabel107.Text = "XrLabel107"
        Me.XrLabel107.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel106
        '
        Me.XrLabel106.BorderColor = System.Drawing.Color.Green
        Me.XrLabel106.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel106.CanGrow = False
        Me.XrLabel106.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel106.ForeColor = System.Drawing.Color.Green
        Me.XrLabel106.LocationFloat = New DevExpress.Utils.PointFloat(369.5208!, 449.0409!)
        Me.XrLabel106.Name = "XrLabel106"
        Me.XrLabel106.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel106.SizeF = New System.Drawing.SizeF(99.99999!, 34.24994!)
        Me.XrLabel106.StylePriority.UseBorderColor = False
        Me.XrLabel106.StylePriority.UseBorders = False
        Me.XrLabel106.StylePriority.UseFont = False
        Me.XrLabel106.StylePriority.UseForeColor = False
        Me.XrLabel106.StylePriority.UsePadding = False
        Me.XrLabel106.StylePriority.UseTextAlignment = False
        Me.XrLabel106.Text = "Matični broj"
        Me.XrLabel106.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel105
        '
        Me.XrLabel105.BorderColor = System.Drawing.Color.Green
        Me.XrLabel105.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel105.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.13B2")})
        Me.XrLabel105.LocationFloat = New DevExpress.Utils.PointFloat(104.9862!, 517.5412!)
        Me.XrLabel105.Name = "XrLabel105"
        Me.XrLabel105.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel105.SizeF = New System.Drawing.SizeF(264.5339!, 34.24982!)
        Me.XrLabel105.StylePriority.UseBorderColor = False
        Me.XrLabel105.StylePriority.UseBorders = False
        Me.XrLabel105.StylePriority.UsePadding = False
        Me.XrLabel105.StylePriority.UseTextAlignment = False
        Me.XrLabel105.Text = "XrLabel105"
        Me.XrLabel105.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel104
        '
        Me.XrLabel104.BorderColor = System.Drawing.Color.Green
        Me.XrLabel104.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel104.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.13B1")})
        Me.XrLabel104.LocationFloat = New DevExpress.Utils.PointFloat(104.9862!, 483.2912!)
        Me.XrLabel104.Name = "XrLabel104"
        Me.XrLabel104.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel104.SizeF = New System.Drawing.SizeF(264.5338!, 34.24997!)
        Me.XrLabel104.StylePriority.UseBorderColor = False
        Me.XrLabel104.StylePriority.UseBorders = False
        Me.XrLabel104.StylePriority.UsePadding = False
        Me.XrLabel104.StylePriority.UseTextAlignment = False
        Me.XrLabel104.Text = "XrLabel104"
        Me.XrLabel104.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel103
        '
        Me.XrLabel103.BorderColor = System.Drawing.Color.Green
        Me.XrLabel103.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)  _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel103.CanGrow = False
        Me.XrLabel103.ForeColor = System.Drawing.Color.Green
        Me.XrLabel103.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 449.0412!)
        Me.XrLabel103.Name = "XrLabel103"
        Me.XrLabel103.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel103.SizeF = New System.Drawing.SizeF(23.95833!, 102.7498!)
        Me.XrLabel103.StylePriority.UseBorderColor = False
        Me.XrLabel103.StylePriority.UseBorders = False
        Me.XrLabel103.StylePriority.UseForeColor = False
        Me.XrLabel103.StylePriority.UseTextAlignment = False
        Me.XrLabel103.Text = "13"
        Me.XrLabel103.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel102
        '
        Me.XrLabel102.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel102.BorderColor = System.Drawing.Color.Green
        Me.XrLabel102.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel102.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.13A2")})
        Me.XrLabel102.LocationFloat = New DevExpress.Utils.PointFloat(23.95833!, 517.5411!)
        Me.XrLabel102.Name = "XrLabel102"
        Me.XrLabel102.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel102.SizeF = New System.Drawing.SizeF(81.02784!, 34.24988!)
        Me.XrLabel102.StylePriority.UseBackColor = False
        Me.XrLabel102.StylePriority.UseBorderColor = False
        Me.XrLabel102.StylePriority.UseBorders = False
        Me.XrLabel102.StylePriority.UsePadding = False
        Me.XrLabel102.StylePriority.UseTextAlignment = False
        Me.XrLabel102.Text = "XrLabel102"
        Me.XrLabel102.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel101
        '
        Me.XrLabel101.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel101.BorderColor = System.Drawing.Color.Green
        Me.XrLabel101.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel101.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.13A1")})
        Me.XrLabel101.LocationFloat = New DevExpress.Utils.PointFloat(23.95833!, 483.2912!)
        Me.XrLabel101.Name = "XrLabel101"
        Me.XrLabel101.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel101.SizeF = New System.Drawing.SizeF(81.02785!, 34.24991!)
        Me.XrLabel101.StylePriority.UseBackColor = False
        Me.XrLabel101.StylePriority.UseBorderColor = False
        Me.XrLabel101.StylePriority.UseBorders = False
        Me.XrLabel101.StylePriority.UsePadding = False
        Me.XrLabel101.StylePriority.UseTextAlignment = False
        Me.XrLabel101.Text = "XrLabel101"
        Me.XrLabel101.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel100
        '
        Me.XrLabel100.BorderColor = System.Drawing.Color.Green
        Me.XrLabel100.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel100.CanGrow = False
        Me.XrLabel100.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel100.ForeColor = System.Drawing.Color.Green
        Me.XrLabel100.LocationFloat = New DevExpress.Utils.PointFloat(104.9862!, 449.0412!)
        Me.XrLabel100.Name = "XrLabel100"
        Me.XrLabel100.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel100.SizeF = New System.Drawing.SizeF(264.5338!, 34.24994!)
        Me.XrLabel100.StylePriority.UseBorderColor = False
        Me.XrLabel100.StylePriority.UseBorders = False
        Me.XrLabel100.StylePriority.UseFont = False
        Me.XrLabel100.StylePriority.UseForeColor = False
        Me.XrLabel100.StylePriority.UsePadding = False
        Me.XrLabel100.StylePriority.UseTextAlignment = False
        Me.XrLabel100.Text = "Korisnik robe - usluge"
        Me.XrLabel100.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel99
        '
        Me.XrLabel99.BorderColor = System.Drawing.Color.Green
        Me.XrLabel99.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel99.CanGrow = False
        Me.XrLabel99.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel99.ForeColor = System.Drawing.Color.Green
        Me.XrLabel99.LocationFloat = New DevExpress.Utils.PointFloat(23.95833!, 449.0412!)
        Me.XrLabel99.Name = "XrLabel99"
        Me.XrLabel99.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel99.SizeF = New System.Drawing.SizeF(81.02783!, 34.24994!)
        Me.XrLabel99.StylePriority.UseBorderColor = False
        Me.XrLabel99.StylePriority.UseBorders = False
        Me.XrLabel99.StylePriority.UseFont = False
        Me.XrLabel99.StylePriority.UseForeColor = False
        Me.XrLabel99.StylePriority.UsePadding = False
        Me.XrLabel99.StylePriority.UseTextAlignment = False
        Me.XrLabel99.Text = "Redni broj naimen."
        Me.XrLabel99.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel98
        '
        Me.XrLabel98.BorderColor = System.Drawing.Color.Green
        Me.XrLabel98.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel98.CanGrow = False
        Me.XrLabel98.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel98.ForeColor = System.Drawing.Color.Green
        Me.XrLabel98.LocationFloat = New DevExpress.Utils.PointFloat(399.2437!, 380.5414!)
        Me.XrLabel98.Name = "XrLabel98"
        Me.XrLabel98.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel98.SizeF = New System.Drawing.SizeF(79.93054!, 34.24994!)
        Me.XrLabel98.StylePriority.UseBorderColor = False
        Me.XrLabel98.StylePriority.UseBorders = False
        Me.XrLabel98.StylePriority.UseFont = False
        Me.XrLabel98.StylePriority.UseForeColor = False
        Me.XrLabel98.StylePriority.UsePadding = False
        Me.XrLabel98.StylePriority.UseTextAlignment = False
        Me.XrLabel98.Text = "Rok uvoza"
        Me.XrLabel98.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel96
        '
        Me.XrLabel96.BorderColor = System.Drawing.Color.Green
        Me.XrLabel96.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel96.CanGrow = False
        Me.XrLabel96.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel96.ForeColor = System.Drawing.Color.Green
        Me.XrLabel96.LocationFloat = New DevExpress.Utils.PointFloat(479.1743!, 380.5414!)
        Me.XrLabel96.Name = "XrLabel96"
        Me.XrLabel96.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel96.SizeF = New System.Drawing.SizeF(79.93054!, 34.24994!)
        Me.XrLabel96.StylePriority.UseBorderColor = False
        Me.XrLabel96.StylePriority.UseBorders = False
        Me.XrLabel96.StylePriority.UseFont = False
        Me.XrLabel96.StylePriority.UseForeColor = False
        Me.XrLabel96.StylePriority.UsePadding = False
        Me.XrLabel96.StylePriority.UseTextAlignment = False
        Me.XrLabel96.Text = "Broj kreditne prijave"
        Me.XrLabel96.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel95
        '
        Me.XrLabel95.BorderColor = System.Drawing.Color.Green
        Me.XrLabel95.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel95.CanGrow = False
        Me.XrLabel95.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel95.ForeColor = System.Drawing.Color.Green
        Me.XrLabel95.LocationFloat = New DevExpress.Utils.PointFloat(559.1047!, 380.5414!)
        Me.XrLabel95.Name = "XrLabel95"
        Me.XrLabel95.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel95.SizeF = New System.Drawing.SizeF(62.49957!, 34.24994!)
        Me.XrLabel95.StylePriority.UseBorderColor = False
        Me.XrLabel95.StylePriority.UseBorders = False
        Me.XrLabel95.StylePriority.UseFont = False
        Me.XrLabel95.StylePriority.UseForeColor = False
        Me.XrLabel95.StylePriority.UsePadding = False
        Me.XrLabel95.StylePriority.UseTextAlignment = False
        Me.XrLabel95.Text = "Od"
        Me.XrLabel95.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel94
        '
        Me.XrLabel94.BorderColor = System.Drawing.Color.Green
        Me.XrLabel94.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel94.CanGrow = False
        Me.XrLabel94.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel94.ForeColor = System.Drawing.Color.Green
        Me.XrLabel94.LocationFloat = New DevExpress.Utils.PointFloat(621.6043!, 380.5414!)
        Me.XrLabel94.Name = "XrLabel94"
        Me.XrLabel94.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel94.SizeF = New System.Drawing.SizeF(62.49957!, 34.24994!)
        Me.XrLabel94.StylePriority.UseBorderColor = False
        Me.XrLabel94.StylePriority.UseBorders = False
        Me.XrLabel94.StylePriority.UseFont = False
        Me.XrLabel94.StylePriority.UseForeColor = False
        Me.XrLabel94.StylePriority.UsePadding = False
        Me.XrLabel94.StylePriority.UseTextAlignment = False
        Me.XrLabel94.Text = "V.K."
        Me.XrLabel94.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel97
        '
        Me.XrLabel97.BorderColor = System.Drawing.Color.Green
        Me.XrLabel97.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)  _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel97.CanGrow = False
        Me.XrLabel97.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel97.ForeColor = System.Drawing.Color.Green
        Me.XrLabel97.LocationFloat = New DevExpress.Utils.PointFloat(684.1038!, 380.5414!)
        Me.XrLabel97.Name = "XrLabel97"
        Me.XrLabel97.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel97.SizeF = New System.Drawing.SizeF(62.89584!, 34.24994!)
        Me.XrLabel97.StylePriority.UseBorderColor = False
        Me.XrLabel97.StylePriority.UseBorders = False
        Me.XrLabel97.StylePriority.UseFont = False
        Me.XrLabel97.StylePriority.UseForeColor = False
        Me.XrLabel97.StylePriority.UsePadding = False
        Me.XrLabel97.StylePriority.UseTextAlignment = False
        Me.XrLabel97.Text = "OUP"
        Me.XrLabel97.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel93
        '
        Me.XrLabel93.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel93.BorderColor = System.Drawing.Color.Green
        Me.XrLabel93.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel93.CanGrow = False
        Me.XrLabel93.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.12B")})
        Me.XrLabel93.LocationFloat = New DevExpress.Utils.PointFloat(319.3132!, 414.7914!)
        Me.XrLabel93.Name = "XrLabel93"
        Me.XrLabel93.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel93.SizeF = New System.Drawing.SizeF(79.93051!, 34.24976!)
        Me.XrLabel93.StylePriority.UseBackColor = False
        Me.XrLabel93.StylePriority.UseBorderColor = False
        Me.XrLabel93.StylePriority.UseBorders = False
        Me.XrLabel93.StylePriority.UseTextAlignment = False
        Me.XrLabel93.Text = "XrLabel93"
        Me.XrLabel93.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel92
        '
        Me.XrLabel92.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel92.BorderColor = System.Drawing.Color.Green
        Me.XrLabel92.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel92.CanGrow = False
        Me.XrLabel92.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.12C")})
        Me.XrLabel92.LocationFloat = New DevExpress.Utils.PointFloat(479.1743!, 414.7914!)
        Me.XrLabel92.Name = "XrLabel92"
        Me.XrLabel92.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel92.SizeF = New System.Drawing.SizeF(79.93054!, 34.24982!)
        Me.XrLabel92.StylePriority.UseBackColor = False
        Me.XrLabel92.StylePriority.UseBorderColor = False
        Me.XrLabel92.StylePriority.UseBorders = False
        Me.XrLabel92.StylePriority.UseTextAlignment = False
        Me.XrLabel92.Text = "XrLabel92"
        Me.XrLabel92.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel91
        '
        Me.XrLabel91.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel91.BorderColor = System.Drawing.Color.Green
        Me.XrLabel91.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel91.CanGrow = False
        Me.XrLabel91.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.12D")})
        Me.XrLabel91.LocationFloat = New DevExpress.Utils.PointFloat(399.2437!, 414.7914!)
        Me.XrLabel91.Name = "XrLabel91"
        Me.XrLabel91.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel91.SizeF = New System.Drawing.SizeF(79.93054!, 34.24979!)
        Me.XrLabel91.StylePriority.UseBackColor = False
        Me.XrLabel91.StylePriority.UseBorderColor = False
        Me.XrLabel91.StylePriority.UseBorders = False
        Me.XrLabel91.StylePriority.UseTextAlignment = False
        Me.XrLabel91.Text = "XrLabel91"
        Me.XrLabel91.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel90
        '
        Me.XrLabel90.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

End Class
