Partial Public Class AL1450Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'XrLabel90
        '
        Me.XrLabel90.BorderColor = System.Drawing.Color.Green
        Me.XrLabel90.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel90.CanGrow = False
        Me.XrLabel90.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.12E")})
        Me.XrLabel90.LocationFloat = New DevExpress.Utils.PointFloat(559.1048!, 414.7914!)
        Me.XrLabel90.Name = "XrLabel90"
        Me.XrLabel90.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel90.SizeF = New System.Drawing.SizeF(62.49951!, 34.24979!)
        Me.XrLabel90.StylePriority.UseBackColor = False
        Me.XrLabel90.StylePriority.UseBorderColor = False
        Me.XrLabel90.StylePriority.UseBorders = False
        Me.XrLabel90.StylePriority.UseTextAlignment = False
        Me.XrLabel90.Text = "XrLabel90"
        Me.XrLabel90.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel89
        '
        Me.XrLabel89.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel89.BorderColor = System.Drawing.Color.Green
        Me.XrLabel89.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel89.CanGrow = False
        Me.XrLabel89.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.12F")})
        Me.XrLabel89.LocationFloat = New DevExpress.Utils.PointFloat(621.6043!, 414.7913!)
        Me.XrLabel89.Name = "XrLabel89"
        Me.XrLabel89.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel89.SizeF = New System.Drawing.SizeF(62.49951!, 34.24988!)
        Me.XrLabel89.StylePriority.UseBackColor = False
        Me.XrLabel89.StylePriority.UseBorderColor = False
        Me.XrLabel89.StylePriority.UseBorders = False
        Me.XrLabel89.StylePriority.UseTextAlignment = False
        Me.XrLabel89.Text = "XrLabel89"
        Me.XrLabel89.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel88
        '
        Me.XrLabel88.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel88.BorderColor = System.Drawing.Color.Green
        Me.XrLabel88.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel88.CanGrow = False
        Me.XrLabel88.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.12G")})
        Me.XrLabel88.LocationFloat = New DevExpress.Utils.PointFloat(684.1038!, 414.7913!)
        Me.XrLabel88.Name = "XrLabel88"
        Me.XrLabel88.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel88.SizeF = New System.Drawing.SizeF(62.89581!, 34.24991!)
        Me.XrLabel88.StylePriority.UseBackColor = False
        Me.XrLabel88.StylePriority.UseBorderColor = False
        Me.XrLabel88.StylePriority.UseBorders = False
        Me.XrLabel88.StylePriority.UseTextAlignment = False
        Me.XrLabel88.Text = "XrLabel88"
        Me.XrLabel88.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel87
        '
        Me.XrLabel87.BorderColor = System.Drawing.Color.Green
        Me.XrLabel87.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel87.CanGrow = False
        Me.XrLabel87.ForeColor = System.Drawing.Color.Green
        Me.XrLabel87.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 380.5414!)
        Me.XrLabel87.Name = "XrLabel87"
        Me.XrLabel87.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel87.SizeF = New System.Drawing.SizeF(23.95833!, 68.49988!)
        Me.XrLabel87.StylePriority.UseBorderColor = False
        Me.XrLabel87.StylePriority.UseBorders = False
        Me.XrLabel87.StylePriority.UseForeColor = False
        Me.XrLabel87.StylePriority.UseTextAlignment = False
        Me.XrLabel87.Text = "12"
        Me.XrLabel87.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel86
        '
        Me.XrLabel86.BorderColor = System.Drawing.Color.Green
        Me.XrLabel86.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel86.CanGrow = False
        Me.XrLabel86.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.12A")})
        Me.XrLabel86.LocationFloat = New DevExpress.Utils.PointFloat(23.95833!, 414.7913!)
        Me.XrLabel86.Name = "XrLabel86"
        Me.XrLabel86.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel86.SizeF = New System.Drawing.SizeF(295.3549!, 34.24994!)
        Me.XrLabel86.StylePriority.UseBorderColor = False
        Me.XrLabel86.StylePriority.UseBorders = False
        Me.XrLabel86.StylePriority.UsePadding = False
        Me.XrLabel86.StylePriority.UseTextAlignment = False
        Me.XrLabel86.Text = "XrLabel86"
        Me.XrLabel86.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel85
        '
        Me.XrLabel85.BorderColor = System.Drawing.Color.Green
        Me.XrLabel85.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel85.CanGrow = False
        Me.XrLabel85.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel85.ForeColor = System.Drawing.Color.Green
        Me.XrLabel85.LocationFloat = New DevExpress.Utils.PointFloat(23.95833!, 380.5414!)
        Me.XrLabel85.Name = "XrLabel85"
        Me.XrLabel85.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel85.SizeF = New System.Drawing.SizeF(375.2854!, 34.24994!)
        Me.XrLabel85.StylePriority.UseBorderColor = False
        Me.XrLabel85.StylePriority.UseBorders = False
        Me.XrLabel85.StylePriority.UseFont = False
        Me.XrLabel85.StylePriority.UseForeColor = False
        Me.XrLabel85.StylePriority.UsePadding = False
        Me.XrLabel85.StylePriority.UseTextAlignment = False
        Me.XrLabel85.Text = "Naziv i šifra po carinskoj nomenklaturi"
        Me.XrLabel85.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel84
        '
        Me.XrLabel84.BorderColor = System.Drawing.Color.Green
        Me.XrLabel84.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel84.CanGrow = False
        Me.XrLabel84.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel84.ForeColor = System.Drawing.Color.Green
        Me.XrLabel84.LocationFloat = New DevExpress.Utils.PointFloat(736.9998!, 351.2498!)
        Me.XrLabel84.Name = "XrLabel84"
        Me.XrLabel84.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel84.SizeF = New System.Drawing.SizeF(9.999878!, 22.99994!)
        Me.XrLabel84.StylePriority.UseBorderColor = False
        Me.XrLabel84.StylePriority.UseBorders = False
        Me.XrLabel84.StylePriority.UseFont = False
        Me.XrLabel84.StylePriority.UseForeColor = False
        Me.XrLabel84.StylePriority.UseTextAlignment = False
        Me.XrLabel84.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel83
        '
        Me.XrLabel83.BorderColor = System.Drawing.Color.Green
        Me.XrLabel83.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel83.CanGrow = False
        Me.XrLabel83.LocationFloat = New DevExpress.Utils.PointFloat(657.0698!, 346.2915!)
        Me.XrLabel83.Name = "XrLabel83"
        Me.XrLabel83.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel83.SizeF = New System.Drawing.SizeF(89.92987!, 4.958344!)
        Me.XrLabel83.StylePriority.UseBorderColor = False
        Me.XrLabel83.StylePriority.UseBorders = False
        '
        'XrLabel82
        '
        Me.XrLabel82.BorderColor = System.Drawing.Color.Green
        Me.XrLabel82.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel82.CanGrow = False
        Me.XrLabel82.LocationFloat = New DevExpress.Utils.PointFloat(655.9794!, 374.2498!)
        Me.XrLabel82.Name = "XrLabel82"
        Me.XrLabel82.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel82.SizeF = New System.Drawing.SizeF(91.02032!, 6.291565!)
        Me.XrLabel82.StylePriority.UseBorderColor = False
        Me.XrLabel82.StylePriority.UseBorders = False
        '
        'XrLabel81
        '
        Me.XrLabel81.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel81.BorderColor = System.Drawing.Color.Green
        Me.XrLabel81.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel81.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.11BR")})
        Me.XrLabel81.LocationFloat = New DevExpress.Utils.PointFloat(670.9588!, 351.2498!)
        Me.XrLabel81.Name = "XrLabel81"
        Me.XrLabel81.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel81.SizeF = New System.Drawing.SizeF(66.0415!, 23.0!)
        Me.XrLabel81.StylePriority.UseBackColor = False
        Me.XrLabel81.StylePriority.UseBorderColor = False
        Me.XrLabel81.StylePriority.UseBorders = False
        Me.XrLabel81.StylePriority.UseTextAlignment = False
        Me.XrLabel81.Text = "XrLabel81"
        Me.XrLabel81.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel80
        '
        Me.XrLabel80.BorderColor = System.Drawing.Color.Green
        Me.XrLabel80.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel80.CanGrow = False
        Me.XrLabel80.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel80.ForeColor = System.Drawing.Color.Green
        Me.XrLabel80.LocationFloat = New DevExpress.Utils.PointFloat(586.3614!, 346.2914!)
        Me.XrLabel80.Name = "XrLabel80"
        Me.XrLabel80.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel80.SizeF = New System.Drawing.SizeF(69.61801!, 34.24994!)
        Me.XrLabel80.StylePriority.UseBorderColor = False
        Me.XrLabel80.StylePriority.UseBorders = False
        Me.XrLabel80.StylePriority.UseFont = False
        Me.XrLabel80.StylePriority.UseForeColor = False
        Me.XrLabel80.StylePriority.UsePadding = False
        Me.XrLabel80.StylePriority.UseTextAlignment = False
        Me.XrLabel80.Text = "Ukupan br. naimen."
        Me.XrLabel80.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel79
        '
        Me.XrLabel79.BorderColor = System.Drawing.Color.Green
        Me.XrLabel79.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel79.CanGrow = False
        Me.XrLabel79.ForeColor = System.Drawing.Color.Green
        Me.XrLabel79.LocationFloat = New DevExpress.Utils.PointFloat(562.4031!, 346.2914!)
        Me.XrLabel79.Name = "XrLabel79"
        Me.XrLabel79.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel79.SizeF = New System.Drawing.SizeF(23.95833!, 34.24995!)
        Me.XrLabel79.StylePriority.UseBorderColor = False
        Me.XrLabel79.StylePriority.UseBorders = False
        Me.XrLabel79.StylePriority.UseForeColor = False
        Me.XrLabel79.StylePriority.UseTextAlignment = False
        Me.XrLabel79.Text = "11"
        Me.XrLabel79.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel78
        '
        Me.XrLabel78.BorderColor = System.Drawing.Color.Green
        Me.XrLabel78.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel78.CanGrow = False
        Me.XrLabel78.LocationFloat = New DevExpress.Utils.PointFloat(469.9727!, 374.2499!)
        Me.XrLabel78.Name = "XrLabel78"
        Me.XrLabel78.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel78.SizeF = New System.Drawing.SizeF(92.43042!, 6.291565!)
        Me.XrLabel78.StylePriority.UseBorderColor = False
        Me.XrLabel78.StylePriority.UseBorders = False
        '
        'XrLabel77
        '
        Me.XrLabel77.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel77.BorderColor = System.Drawing.Color.Green
        Me.XrLabel77.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel77.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.10B")})
        Me.XrLabel77.LocationFloat = New DevExpress.Utils.PointFloat(469.9727!, 351.2498!)
        Me.XrLabel77.Name = "XrLabel77"
        Me.XrLabel77.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel77.SizeF = New System.Drawing.SizeF(79.93051!, 23.0!)
        Me.XrLabel77.StylePriority.UseBackColor = False
        Me.XrLabel77.StylePriority.UseBorderColor = False
        Me.XrLabel77.StylePriority.UseBorders = False
        Me.XrLabel77.StylePriority.UseTextAlignment = False
        Me.XrLabel77.Text = "XrLabel77"
        Me.XrLabel77.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel76
        '
        Me.XrLabel76.BorderColor = System.Drawing.Color.Green
        Me.XrLabel76.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel76.CanGrow = False
        Me.XrLabel76.LocationFloat = New DevExpress.Utils.PointFloat(375.4995!, 339.9999!)
        Me.XrLabel76.Name = "XrLabel76"
        Me.XrLabel76.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel76.SizeF = New System.Drawing.SizeF(67.50708!, 6.291565!)
        Me.XrLabel76.StylePriority.UseBorderColor = False
        Me.XrLabel76.StylePriority.UseBorders = False
        '
        'XrLabel75
        '
        Me.XrLabel75.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel75.BorderColor = System.Drawing.Color.Green
        Me.XrLabel75.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel75.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.09D")})
        Me.XrLabel75.LocationFloat = New DevExpress.Utils.PointFloat(657.0698!, 316.9999!)
        Me.XrLabel75.Name = "XrLabel75"
        Me.XrLabel75.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel75.SizeF = New System.Drawing.SizeF(79.93042!, 23.0!)
        Me.XrLabel75.StylePriority.UseBackColor = False
        Me.XrLabel75.StylePriority.UseBorderColor = False
        Me.XrLabel75.StylePriority.UseBorders = False
        Me.XrLabel75.StylePriority.UseTextAlignment = False
        Me.XrLabel75.Text = "XrLabel75"
        Me.XrLabel75.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel74
        '
        Me.XrLabel74.BorderColor = System.Drawing.Color.Green
        Me.XrLabel74.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel74.CanGrow = False
        Me.XrLabel74.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel74.ForeColor = System.Drawing.Color.Green
        Me.XrLabel74.LocationFloat = New DevExpress.Utils.PointFloat(23.95834!, 346.2914!)
        Me.XrLabel74.Name = "XrLabel74"
        Me.XrLabel74.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel74.SizeF = New System.Drawing.SizeF(192.8819!, 34.24994!)
        Me.XrLabel74.StylePriority.UseBorderColor = False
        Me.XrLabel74.StylePriority.UseBorders = False
        Me.XrLabel74.StylePriority.UseFont = False
        Me.XrLabel74.StylePriority.UseForeColor = False
        Me.XrLabel74.StylePriority.UsePadding = False
        Me.XrLabel74.StylePriority.UseTextAlignment = False
        Me.XrLabel74.Text = "Zemlja iz koje se roba-usluga uvozi:"
        Me.XrLabel74.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel73
        '
        Me.XrLabel73.BorderColor = System.Drawing.Color.Green
        Me.XrLabel73.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel73.CanGrow = False
        Me.XrLabel73.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.10A")})
        Me.XrLabel73.LocationFloat = New DevExpress.Utils.PointFloat(216.8403!, 346.2915!)
        Me.XrLabel73.Name = "XrLabel73"
        Me.XrLabel73.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel73.SizeF = New System.Drawing.SizeF(253.1324!, 34.24988!)
        Me.XrLabel73.StylePriority.UseBorderColor = False
        Me.XrLabel73.StylePriority.UseBorders = False
        Me.XrLabel73.StylePriority.UsePadding = False
        Me.XrLabel73.StylePriority.UseTextAlignment = False
        Me.XrLabel73.Text = "XrLabel73"
        Me.XrLabel73.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel72
        '
        Me.XrLabel72.BorderColor = System.Drawing.Color.Green
        Me.XrLabel72.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel72.CanGrow = False
        Me.XrLabel72.ForeColor = System.Drawing.Color.Green
        Me.XrLabel72.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 346.2914!)
        Me.XrLabel72.Name = "XrLabel72"
        Me.XrLabel72.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel72.SizeF = New System.Drawing.SizeF(23.95833!, 34.24995!)
        Me.XrLabel72.StylePriority.UseBorderColor = False
        Me.XrLabel72.StylePriority.UseBorders = False
        Me.XrLabel72.StylePriority.UseForeColor = False
        Me.XrLabel72.StylePriority.UseTextAlignment = False
        Me.XrLabel72.Text = "10"
        Me.XrLabel72.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel71
        '
        Me.XrLabel71.BorderColor = System.Drawing.Color.Green
        Me.XrLabel71.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel71.CanGrow = False
        Me.XrLabel71.LocationFloat = New DevExpress.Utils.PointFloat(506.4309!, 339.9999!)
        Me.XrLabel71.Name = "XrLabel71"
        Me.XrLabel71.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel71.SizeF = New System.Drawing.SizeF(79.93051!, 6.291565!)
        Me.XrLabel71.StylePriority.UseBorderColor = False
        Me.XrLabel71.StylePriority.UseBorders = False
        '
        'XrLabel70
        '
        Me.XrLabel70.BorderColor = System.Drawing.Color.Green
        Me.XrLabel70.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel70.CanGrow = False
        Me.XrLabel70.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel70.ForeColor = System.Drawing.Color.Green
        Me.XrLabel70.LocationFloat = New DevExpress.Utils.PointFloat(736.9999!, 316.9999!)
        Me.XrLabel70.Name = "XrLabel70"
        Me.XrLabel70.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel70.SizeF = New System.Drawing.SizeF(9.999878!, 22.99994!)
        Me.XrLabel70.StylePriority.UseBorderColor = False
        Me.XrLabel70.StylePriority.UseBorders = False
        Me.XrLabel70.StylePriority.UseFont = False
        Me.XrLabel70.StylePriority.UseForeColor = False
        Me.XrLabel70.StylePriority.UseTextAlignment = False
        Me.XrLabel70.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel69
        '
        Me.XrLabel69.BorderColor = System.Drawing.Color.Green
        Me.XrLabel69.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel69.CanGrow = False
        Me.XrLabel69.LocationFloat = New DevExpress.Utils.PointFloat(657.0698!, 339.9999!)
        Me.XrLabel69.Name = "XrLabel69"
        Me.XrLabel69.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel69.SizeF = New System.Drawing.SizeF(89.93024!, 6.291565!)
        Me.XrLabel69.StylePriority.UseBorderColor = False
        Me.XrLabel69.StylePriority.UseBorders = False
        '
        'XrLabel68
        '
        Me.XrLabel68.BorderColor = System.Drawing.Color.Green
        Me.XrLabel68.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel68.CanGrow = False
        Me.XrLabel68.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel68.ForeColor = System.Drawing.Color.Green
        Me.XrLabel68.LocationFloat = New DevExpress.Utils.PointFloat(586.3614!, 312.0415!)
        Me.XrLabel68.Name = "XrLabel68"
        Me.XrLabel68.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel68.SizeF = New System.Drawing.SizeF(70.70834!, 34.24994!)
        Me.XrLabel68.StylePriority.UseBorderColor = False
        Me.XrLabel68.StylePriority.UseBorders = False
        Me.XrLabel68.StylePriority.UseFont = False
        Me.XrLabel68.StylePriority.UseForeColor = False
        Me.XrLabel68.StylePriority.UsePadding = False
        Me.XrLabel68.StylePriority.UseTextAlignment = False
        Me.XrLabel68.Text = "Datum zaključka:"
        Me.XrLabel68.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel67
        '
        Me.XrLabel67.BorderColor = System.Drawing.Color.Green
        Me.XrLabel67.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel67.CanGrow = False
        Me.XrLabel67.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel67.ForeColor = System.Drawing.Color.Green
        Me.XrLabel67.LocationFloat = New DevExpress.Utils.PointFloat(443.5351!, 312.0415!)
        Me.XrLabel67.Name = "XrLabel67"
        Me.XrLabel67.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel67.SizeF = New System.Drawing.SizeF(62.89584!, 34.24994!)
        Me.XrLabel67.StylePriority.UseBorderColor = False
        Me.XrLabel67.StylePriority.UseBorders = False
        Me.XrLabel67.StylePriority.UseFont = False
        Me.XrLabel67.StylePriority.UseForeColor = False
        Me.XrLabel67.StylePriority.UsePadding = False
        Me.XrLabel67.StylePriority.UseTextAlignment = False
        Me.XrLabel67.Text = "Broj zaključka:"
        Me.XrLabel67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel66
        '
        Me.XrLabel66.BorderColor = System.Drawing.Color.Green
        Me.XrLabel66.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel66.CanGrow = False
        Me.XrLabel66.LocationFloat = New DevExpress.Utils.PointFloat(657.0698!, 312.0415!)
        Me.XrLabel66.Name = "XrLabel66"
        Me.XrLabel66.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel66.SizeF = New System.Drawing.SizeF(89.92993!, 4.958344!)
        Me.XrLabel66.StylePriority.UseBorderColor = False
        Me.XrLabel66.StylePriority.UseBorders = False
        '
        'XrLabel65
        '
        Me.XrLabel65.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel65.BorderColor = System.Drawing.Color.Green
        Me.XrLabel65.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel65.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.09C")})
        Me.XrLabel65.LocationFloat = New DevExpress.Utils.PointFloat(506.4309!, 316.9999!)
        Me.XrLabel65.Name = "XrLabel65"
        Me.XrLabel65.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel65.SizeF = New System.Drawing.SizeF(79.93048!, 23.0!)
        Me.XrLabel65.StylePriority.UseBackColor = False
        Me.XrLabel65.StylePriority.UseBorderColor = False
        Me.XrLabel65.StylePriority.UseBorders = False
        Me.XrLabel65.StylePriority.UseTextAlignment = False
        Me.XrLabel65.Text = "XrLabel65"
        Me.XrLabel65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel64
        '
        Me.XrLabel64.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel64.BorderColor = System.Drawing.Color.Green
        Me.XrLabel64.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel64.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.09B")})
        Me.XrLabel64.LocationFloat = New DevExpress.Utils.PointFloat(375.4995!, 316.9999!)
        Me.XrLabel64.Name = "XrLabel64"
        Me.XrLabel64.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel64.SizeF = New System.Drawing.SizeF(67.50708!, 23.0!)
        Me.XrLabel64.StylePriority.UseBackColor = False
        Me.XrLabel64.StylePriority.UseBorderColor = False
        Me.XrLabel64.StylePriority.UseBorders = False
        Me.XrLabel64.StylePriority.UseTextAlignment = False
        Me.XrLabel64.Text = "XrLabel64"
        Me.XrLabel64.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel63
        '
        Me.XrLabel63.BorderColor = System.Drawing.Color.Green
        Me.XrLabel63.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel63.CanGrow = False
        Me.XrLabel63.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.09A")})
        Me.XrLabel63.LocationFloat = New DevExpress.Utils.PointFloat(123.9583!, 312.0415!)
        Me.XrLabel63.Name = "XrLabel63"
        Me.XrLabel63.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel63.SizeF = New System.Drawing.SizeF(251.5411!, 34.24994!)
        Me.XrLabel63.StylePriority.UseBorderColor = False
        Me.XrLabel63.StylePriority.UseBorders = False
        Me.XrLabel63.StylePriority.UsePadding = False
        Me.XrLabel63.StylePriority.UseTextAlignment = False
        Me.XrLabel63.Text = "XrLabel63"
        Me.XrLabel63.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel62
        '
        Me.XrLabel62.BorderColor = System.Drawing.Color.Green
        Me.XrLabel62.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel62.CanGrow = False
        Me.XrLabel62.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel62.ForeColor = System.Drawing.Color.Green
        Me.XrLabel62.LocationFloat = New DevExpress.Utils.PointFloat(23.95834!, 312.0415!)
        Me.XrLabel62.Name = "XrLabel62"
        Me.XrLabel62.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel62.SizeF = New System.Drawing.SizeF(99.99999!, 34.24994!)
        Me.XrLabel62.StylePriority.UseBorderColor = False
        Me.XrLabel62.StylePriority.UseBorders = False
        Me.XrLabel62.StylePriority.UseFont = False
        Me.XrLabel62.StylePriority.UseForeColor = False
        Me.XrLabel62.StylePriority.UsePadding = False
        Me.XrLabel62.StylePriority.UseTextAlignment = False
        Me.XrLabel62.Text = "Nadležna banka:"
        Me.XrLabel62.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel61
        '
        Me.XrLabel61.BorderColor = System.Drawing.Color.Green
        Me.XrLabel61.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel61.CanGrow = False
        Me.XrLabel61.ForeColor = System.Drawing.Color.Green
        Me.XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 312.0415!)
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel61.SizeF = New System.Drawing.SizeF(23.95833!, 34.24995!)
        Me.XrLabel61.StylePriority.UseBorderColor = False
        Me.XrLabel61.StylePriority.UseBorders = False
        Me.XrLabel61.StylePriority.UseForeColor = False
        Me.XrLabel61.StylePriority.UseTextAlignment = False
        Me.XrLabel61.Text = "9"
        Me.XrLabel61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel60
        '
        Me.XrLabel60.BorderColor = System.Drawing.Color.Green
        Me.XrLabel60.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel60.CanGrow = False
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(670.9587!, 277.7916!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(76.04132!, 4.958344!)
        Me.XrLabel60.StylePriority.UseBorderColor = False
        Me.XrLabel60.StylePriority.UseBorders = False
        '
        'XrLabel59
        '
        Me.XrLabel59.BorderColor = System.Drawing.Color.Green
        Me.XrLabel59.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel59.CanGrow = False
        Me.XrLabel59.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel59.ForeColor = System.Drawing.Color.Green
        Me.XrLabel59.LocationFloat = New DevExpress.Utils.PointFloat(737.0002!, 282.7498!)
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel59.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel59.SizeF = New System.Drawing.SizeF(9.999817!, 23.47916!)
        Me.XrLabel59.StylePriority.UseBorderColor = False
        Me.XrLabel59.StylePriority.UseBorders = False
        Me.XrLabel59.StylePriority.UseFont = False
        Me.XrLabel59.StylePriority.UseForeColor = False
        Me.XrLabel59.StylePriority.UseTextAlignment = False
        Me.XrLabel59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel58
        '
        Me.XrLabel58.BorderColor = System.Drawing.Color.Green
        Me.XrLabel58.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel58.CanGrow = False
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(670.9585!, 306.229!)
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel58.SizeF = New System.Drawing.SizeF(76.0415!, 5.8125!)
        Me.XrLabel58.StylePriority.UseBorderColor = False
        Me.XrLabel58.StylePriority.UseBorders = False
        '
        'XrLabel57
        '
        Me.XrLabel57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel57.BorderColor = System.Drawing.Color.Green
        Me.XrLabel57.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel57.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.08B")})
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(670.9588!, 282.7499!)
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel57.SizeF = New System.Drawing.SizeF(66.04138!, 23.0!)
        Me.XrLabel57.StylePriority.UseBackColor = False
        Me.XrLabel57.StylePriority.UseBorderColor = False
        Me.XrLabel57.StylePriority.UseBorders = False
        Me.XrLabel57.StylePriority.UseTextAlignment = False
        Me.XrLabel57.Text = "XrLabel57"
        Me.XrLabel57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel56
        '
        Me.XrLabel56.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel56.BorderColor = System.Drawing.Color.Green
        Me.XrLabel56.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel56.CanGrow = False
        Me.XrLabel56.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Obrazac1450_DT.08A")})
        Me.XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(104.9862!, 277.7915!)
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel56.SizeF = New System.Drawing.SizeF(565.9722!, 34.25!)
        Me.XrLabel56.StylePriority.UseBackColor = False
        Me.XrLabel56.StylePriority.UseBorderColor = False
        Me.XrLabel56.StylePriority.UseBorders = False
        Me.XrLabel56.StylePriority.UsePadding = False
        Me.XrLabel56.StylePriority.UseTextAlignment = False
        Me.XrLabel56.Text = "XrLabel56"
        Me.XrLabel56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel55
        '
        Me.XrLabel55.BorderColor = System.Drawing.Color.Green
        Me.XrLabel55.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel55.CanGrow = False
        Me.XrLabel55.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel55.ForeColor = System.Drawing.Color.Green
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(23.95833!, 277.7916!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 2, 0, 0, 100.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(81.02785!, 34.24994!)
        Me.XrLabel55.StylePriority.UseBorderColor = False
        Me.XrLabel55.StylePriority.UseBorders = False
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.StylePriority.UseForeColor = False
        Me.XrLabel55.StylePriority.UsePadding = False
        Me.XrLabel55.StylePriority.UseTextAlignment = False
        Me.XrLabel55.Text = "Po osnovi:"
        Me.XrLabel55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel54
        '
        Me.XrLabel54.BorderColor = System.Drawing.Color.Green
        Me.XrLabel54.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel54.CanGrow = False
        Me.XrLabel54.ForeColor = System.Drawing.Color.Green
        Me.XrLabel54.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 277.7915!)
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel54.SizeF = New System.Drawing.SizeF(23.95833!, 34.24995!)
        Me.XrLabel54.StylePriority.UseBorderColor = False
        Me.XrLabel54.StylePriority.UseBorders = False
        Me.XrLabel54.StylePriority.UseForeColor = False
        Me.XrLabel54.StylePriority.UseTextAlignment = False
        Me.XrLabel54.Text = "8"
        Me.XrLabel54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel53
        '
        Me.XrLabel53.BorderColor = System.Drawing.Color.Green
        Me.XrLabel53.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel53.CanGrow = False
        Me.XrLabel53.LocationFloat = New DevExpress.Utils.PointFloat(238.5417!, 134.9792!)
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel53.SizeF = New System.Drawing.SizeF(110.4166!, 5.8125!)
        Me.XrLabel53.StylePriority.UseBorderColor = False
        Me.XrLabel53.StylePriority.UseBorders = False
        '
        'XrLabel52
        '
        Me.XrLabel52.BorderColor = System.Drawing.Color.Green
        Me.XrLabel52.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel52.CanGrow = False
        Me.XrLabel52.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel52.ForeColor = System.Drawing.Color.Green
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(737.0001!, 248.5!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(9.999878!, 22.99998!)
        Me.XrLabel52.StylePriority.UseBorderColor = False
        Me.XrLabel52.StylePriority.UseBorders = False
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.StylePriority.UseForeColor = False
        Me.XrLabel52.StylePriority.UseTextAlignment = False
        Me.XrLabel52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel51
        '
        Me.XrLabel51.BorderColor = System.Drawing.Color.Green
        Me.XrLabel51.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel51.CanGrow = False
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(592.861!, 271.4999!)
        Me.XrLabel51.Name = "XrLabel51"

    End Sub

End Class
