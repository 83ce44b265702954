Partial Public Class ALPutniVozilaReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'XrTableCell71
        '
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.Text = " "
        Me.XrTableCell71.Weight = 0.7775037840632212R
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell72, Me.XrTableCell73, Me.XrTableCell74, Me.XrTableCell75, Me.XrTableCell76, Me.XrTableCell77, Me.XrTableCell78, Me.XrTableCell79, Me.XrTableCell80, Me.XrTableCell81, Me.XrTableCell82, Me.XrTableCell83, Me.XrTableCell84})
        Me.XrTableRow8.Dpi = 254.0!
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0R
        '
        'XrTableCell72
        '
        Me.XrTableCell72.Angle = 90.0!
        Me.XrTableCell72.Dpi = 254.0!
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 21, 20, 254.0!)
        Me.XrTableCell72.StylePriority.UsePadding = False
        Me.XrTableCell72.StylePriority.UseTextAlignment = False
        Me.XrTableCell72.Text = "Plinsko ulje (l)"
        Me.XrTableCell72.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell72.Weight = 0.6220030877527106R
        '
        'XrTableCell73
        '
        Me.XrTableCell73.Dpi = 254.0!
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.Text = " "
        Me.XrTableCell73.Weight = 0.622003058093293R
        '
        'XrTableCell74
        '
        Me.XrTableCell74.Dpi = 254.0!
        Me.XrTableCell74.Name = "XrTableCell74"
        Me.XrTableCell74.Text = " "
        Me.XrTableCell74.Weight = 0.622003065223941R
        '
        'XrTableCell75
        '
        Me.XrTableCell75.Dpi = 254.0!
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.Text = " "
        Me.XrTableCell75.Weight = 0.6220030797048713R
        '
        'XrTableCell76
        '
        Me.XrTableCell76.Dpi = 254.0!
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.Text = " "
        Me.XrTableCell76.Weight = 0.6220030797048713R
        '
        'XrTableCell77
        '
        Me.XrTableCell77.Dpi = 254.0!
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.Text = " "
        Me.XrTableCell77.Weight = 0.6220030763763913R
        '
        'XrTableCell78
        '
        Me.XrTableCell78.Dpi = 254.0!
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.Text = " "
        Me.XrTableCell78.Weight = 0.6220030701671783R
        '
        'XrTableCell79
        '
        Me.XrTableCell79.Dpi = 254.0!
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.Text = " "
        Me.XrTableCell79.Weight = 0.6220030701671779R
        '
        'XrTableCell80
        '
        Me.XrTableCell80.Dpi = 254.0!
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.Text = " "
        Me.XrTableCell80.Weight = 0.6220030692801495R
        '
        'XrTableCell81
        '
        Me.XrTableCell81.Dpi = 254.0!
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Text = " "
        Me.XrTableCell81.Weight = 0.6220030685222664R
        '
        'XrTableCell82
        '
        Me.XrTableCell82.Dpi = 254.0!
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.Text = " "
        Me.XrTableCell82.Weight = 0.622003082843888R
        '
        'XrTableCell83
        '
        Me.XrTableCell83.Dpi = 254.0!
        Me.XrTableCell83.Name = "XrTableCell83"
        Me.XrTableCell83.Text = " "
        Me.XrTableCell83.Weight = 0.6220030760620185R
        '
        'XrTableCell84
        '
        Me.XrTableCell84.Dpi = 254.0!
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.Text = " "
        Me.XrTableCell84.Weight = 0.7775037840632212R
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell85, Me.XrTableCell86, Me.XrTableCell87, Me.XrTableCell88, Me.XrTableCell89, Me.XrTableCell90, Me.XrTableCell91, Me.XrTableCell92, Me.XrTableCell93, Me.XrTableCell94, Me.XrTableCell95, Me.XrTableCell96, Me.XrTableCell97})
        Me.XrTableRow9.Dpi = 254.0!
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        '
        'XrTableCell85
        '
        Me.XrTableCell85.Angle = 90.0!
        Me.XrTableCell85.Dpi = 254.0!
        Me.XrTableCell85.Name = "XrTableCell85"
        Me.XrTableCell85.StylePriority.UseTextAlignment = False
        Me.XrTableCell85.Text = "Stanje km"
        Me.XrTableCell85.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell85.Weight = 0.6220030877527106R
        '
        'XrTableCell86
        '
        Me.XrTableCell86.Dpi = 254.0!
        Me.XrTableCell86.Name = "XrTableCell86"
        Me.XrTableCell86.Text = " "
        Me.XrTableCell86.Weight = 0.622003058093293R
        '
        'XrTableCell87
        '
        Me.XrTableCell87.Dpi = 254.0!
        Me.XrTableCell87.Name = "XrTableCell87"
        Me.XrTableCell87.Text = " "
        Me.XrTableCell87.Weight = 0.622003065223941R
        '
        'XrTableCell88
        '
        Me.XrTableCell88.Dpi = 254.0!
        Me.XrTableCell88.Name = "XrTableCell88"
        Me.XrTableCell88.Text = " "
        Me.XrTableCell88.Weight = 0.6220030797048713R
        '
        'XrTableCell89
        '
        Me.XrTableCell89.Dpi = 254.0!
        Me.XrTableCell89.Name = "XrTableCell89"
        Me.XrTableCell89.Text = " "
        Me.XrTableCell89.Weight = 0.6220030797048713R
        '
        'XrTableCell90
        '
        Me.XrTableCell90.Dpi = 254.0!
        Me.XrTableCell90.Name = "XrTableCell90"
        Me.XrTableCell90.Text = " "
        Me.XrTableCell90.Weight = 0.6220030763763913R
        '
        'XrTableCell91
        '
        Me.XrTableCell91.Dpi = 254.0!
        Me.XrTableCell91.Name = "XrTableCell91"
        Me.XrTableCell91.Text = " "
        Me.XrTableCell91.Weight = 0.6220030701671783R
        '
        'XrTableCell92
        '
        Me.XrTableCell92.Dpi = 254.0!
        Me.XrTableCell92.Name = "XrTableCell92"
        Me.XrTableCell92.Text = " "
        Me.XrTableCell92.Weight = 0.6220030701671779R
        '
        'XrTableCell93
        '
        Me.XrTableCell93.Dpi = 254.0!
        Me.XrTableCell93.Name = "XrTableCell93"
        Me.XrTableCell93.Text = " "
        Me.XrTableCell93.Weight = 0.6220030692801495R
        '
        'XrTableCell94
        '
        Me.XrTableCell94.Dpi = 254.0!
        Me.XrTableCell94.Name = "XrTableCell94"
        Me.XrTableCell94.Text = " "
        Me.XrTableCell94.Weight = 0.6220030685222664R
        '
        'XrTableCell95
        '
        Me.XrTableCell95.Dpi = 254.0!
        Me.XrTableCell95.Name = "XrTableCell95"
        Me.XrTableCell95.Text = " "
        Me.XrTableCell95.Weight = 0.622003082843888R
        '
        'XrTableCell96
        '
        Me.XrTableCell96.Dpi = 254.0!
        Me.XrTableCell96.Name = "XrTableCell96"
        Me.XrTableCell96.Text = " "
        Me.XrTableCell96.Weight = 0.6220030760620185R
        '
        'XrTableCell97
        '
        Me.XrTableCell97.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell97.Dpi = 254.0!
        Me.XrTableCell97.Name = "XrTableCell97"
        Me.XrTableCell97.StylePriority.UseBorders = False
        Me.XrTableCell97.Text = " "
        Me.XrTableCell97.Weight = 0.7775037840632212R
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell98, Me.XrTableCell99, Me.XrTableCell100, Me.XrTableCell101, Me.XrTableCell102, Me.XrTableCell103, Me.XrTableCell104, Me.XrTableCell105, Me.XrTableCell106, Me.XrTableCell107, Me.XrTableCell108, Me.XrTableCell109, Me.XrTableCell110})
        Me.XrTableRow10.Dpi = 254.0!
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.1R
        '
        'XrTableCell98
        '
        Me.XrTableCell98.Angle = 90.0!
        Me.XrTableCell98.Dpi = 254.0!
        Me.XrTableCell98.Name = "XrTableCell98"
        Me.XrTableCell98.StylePriority.UseTextAlignment = False
        Me.XrTableCell98.Text = "Mjesto sipanja goriva i maziva"
        Me.XrTableCell98.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell98.Weight = 0.6220030877527106R
        '
        'XrTableCell99
        '
        Me.XrTableCell99.Dpi = 254.0!
        Me.XrTableCell99.Name = "XrTableCell99"
        Me.XrTableCell99.Text = " "
        Me.XrTableCell99.Weight = 0.622003058093293R
        '
        'XrTableCell100
        '
        Me.XrTableCell100.Dpi = 254.0!
        Me.XrTableCell100.Name = "XrTableCell100"
        Me.XrTableCell100.Text = " "
        Me.XrTableCell100.Weight = 0.622003065223941R
        '
        'XrTableCell101
        '
        Me.XrTableCell101.Dpi = 254.0!
        Me.XrTableCell101.Name = "XrTableCell101"
        Me.XrTableCell101.Text = " "
        Me.XrTableCell101.Weight = 0.6220030797048713R
        '
        'XrTableCell102
        '
        Me.XrTableCell102.Dpi = 254.0!
        Me.XrTableCell102.Name = "XrTableCell102"
        Me.XrTableCell102.Text = " "
        Me.XrTableCell102.Weight = 0.6220030797048713R
        '
        'XrTableCell103
        '
        Me.XrTableCell103.Dpi = 254.0!
        Me.XrTableCell103.Name = "XrTableCell103"
        Me.XrTableCell103.Text = " "
        Me.XrTableCell103.Weight = 0.6220030763763913R
        '
        'XrTableCell104
        '
        Me.XrTableCell104.Dpi = 254.0!
        Me.XrTableCell104.Name = "XrTableCell104"
        Me.XrTableCell104.Text = " "
        Me.XrTableCell104.Weight = 0.6220030701671783R
        '
        'XrTableCell105
        '
        Me.XrTableCell105.Dpi = 254.0!
        Me.XrTableCell105.Name = "XrTableCell105"
        Me.XrTableCell105.Text = " "
        Me.XrTableCell105.Weight = 0.6220030701671779R
        '
        'XrTableCell106
        '
        Me.XrTableCell106.Dpi = 254.0!
        Me.XrTableCell106.Name = "XrTableCell106"
        Me.XrTableCell106.Text = " "
        Me.XrTableCell106.Weight = 0.6220030692801495R
        '
        'XrTableCell107
        '
        Me.XrTableCell107.Dpi = 254.0!
        Me.XrTableCell107.Name = "XrTableCell107"
        Me.XrTableCell107.Text = " "
        Me.XrTableCell107.Weight = 0.6220030685222664R
        '
        'XrTableCell108
        '
        Me.XrTableCell108.Dpi = 254.0!
        Me.XrTableCell108.Name = "XrTableCell108"
        Me.XrTableCell108.Text = " "
        Me.XrTableCell108.Weight = 0.622003082843888R
        '
        'XrTableCell109
        '
        Me.XrTableCell109.Dpi = 254.0!
        Me.XrTableCell109.Name = "XrTableCell109"
        Me.XrTableCell109.Text = " "
        Me.XrTableCell109.Weight = 0.6220030760620185R
        '
        'XrTableCell110
        '
        Me.XrTableCell110.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell110.Dpi = 254.0!
        Me.XrTableCell110.Name = "XrTableCell110"
        Me.XrTableCell110.StylePriority.UseBorders = False
        Me.XrTableCell110.Text = " "
        Me.XrTableCell110.Weight = 0.7775037840632212R
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell111, Me.XrTableCell112, Me.XrTableCell113, Me.XrTableCell114, Me.XrTableCell115, Me.XrTableCell116, Me.XrTableCell117, Me.XrTableCell118, Me.XrTableCell119, Me.XrTableCell120, Me.XrTableCell121, Me.XrTableCell122, Me.XrTableCell123})
        Me.XrTableRow11.Dpi = 254.0!
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 0.9R
        '
        'XrTableCell111
        '
        Me.XrTableCell111.Angle = 90.0!
        Me.XrTableCell111.Dpi = 254.0!
        Me.XrTableCell111.Name = "XrTableCell111"
        Me.XrTableCell111.StylePriority.UseTextAlignment = False
        Me.XrTableCell111.Text = "Datum"
        Me.XrTableCell111.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell111.Weight = 0.6220030877527106R
        '
        'XrTableCell112
        '
        Me.XrTableCell112.Dpi = 254.0!
        Me.XrTableCell112.Name = "XrTableCell112"
        Me.XrTableCell112.Text = " "
        Me.XrTableCell112.Weight = 0.622003058093293R
        '
        'XrTableCell113
        '
        Me.XrTableCell113.Dpi = 254.0!
        Me.XrTableCell113.Name = "XrTableCell113"
        Me.XrTableCell113.Text = " "
        Me.XrTableCell113.Weight = 0.622003065223941R
        '
        'XrTableCell114
        '
        Me.XrTableCell114.Dpi = 254.0!
        Me.XrTableCell114.Name = "XrTableCell114"
        Me.XrTableCell114.Text = " "
        Me.XrTableCell114.Weight = 0.6220030797048713R
        '
        'XrTableCell115
        '
        Me.XrTableCell115.Dpi = 254.0!
        Me.XrTableCell115.Name = "XrTableCell115"
        Me.XrTableCell115.Text = " "
        Me.XrTableCell115.Weight = 0.6220030797048713R
        '
        'XrTableCell116
        '
        Me.XrTableCell116.Dpi = 254.0!
        Me.XrTableCell116.Name = "XrTableCell116"
        Me.XrTableCell116.Text = " "
        Me.XrTableCell116.Weight = 0.6220030763763913R
        '
        'XrTableCell117
        '
        Me.XrTableCell117.Dpi = 254.0!
        Me.XrTableCell117.Name = "XrTableCell117"
        Me.XrTableCell117.Text = " "
        Me.XrTableCell117.Weight = 0.6220030701671783R
        '
        'XrTableCell118
        '
        Me.XrTableCell118.Dpi = 254.0!
        Me.XrTableCell118.Name = "XrTableCell118"
        Me.XrTableCell118.Text = " "
        Me.XrTableCell118.Weight = 0.6220030701671779R
        '
        'XrTableCell119
        '
        Me.XrTableCell119.Dpi = 254.0!
        Me.XrTableCell119.Name = "XrTableCell119"
        Me.XrTableCell119.Text = " "
        Me.XrTableCell119.Weight = 0.6220030692801495R
        '
        'XrTableCell120
        '
        Me.XrTableCell120.Dpi = 254.0!
        Me.XrTableCell120.Name = "XrTableCell120"
        Me.XrTableCell120.Text = " "
        Me.XrTableCell120.Weight = 0.6220030685222664R
        '
        'XrTableCell121
        '
        Me.XrTableCell121.Dpi = 254.0!
        Me.XrTableCell121.Name = "XrTableCell121"
        Me.XrTableCell121.Text = " "
        Me.XrTableCell121.Weight = 0.622003082843888R
        '
        'XrTableCell122
        '
        Me.XrTableCell122.Dpi = 254.0!
        Me.XrTableCell122.Name = "XrTableCell122"
        Me.XrTableCell122.Text = " "
        Me.XrTableCell122.Weight = 0.6220030760620185R
        '
        'XrTableCell123
        '
        Me.XrTableCell123.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell123.Dpi = 254.0!
        Me.XrTableCell123.Name = "XrTableCell123"
        Me.XrTableCell123.StylePriority.UseBorders = False
        Me.XrTableCell123.Text = " "
        Me.XrTableCell123.Weight = 0.7775037840632212R
        '
        'XrLabel26
        '
        Me.XrLabel26.Angle = 90.0!
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel26.CanGrow = False
        Me.XrLabel26.Dpi = 254.0!
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(50.0!, 50.0!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(100.0!, 1800.0!)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "EVIDENCIJA UTROŠKA GORIVA I MAZIVA"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel25.CanGrow = False
        Me.XrLabel25.Dpi = 254.0!
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(2296.861!, 1673.231!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(400.0!, 80.0!)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "(potpis ovlaštene osobe za izdavanje putnog naloga)"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel24.CanGrow = False
        Me.XrLabel24.Dpi = 254.0!
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(1582.022!, 1673.231!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(335.4526!, 40.0!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "(potpis vozača)"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel23
        '
        Me.XrLabel23.CanGrow = False
        Me.XrLabel23.Dpi = 254.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(2209.647!, 1635.749!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(70.0!, 40.0!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "M.P."
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel22
        '
        Me.XrLabel22.CanGrow = False
        Me.XrLabel22.Dpi = 254.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(1582.022!, 1522.676!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(335.4526!, 80.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "Vozilo primio ispravno bez vidljivih nedostataka:"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine5
        '
        Me.XrLine5.Dpi = 254.0!
        Me.XrLine5.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine5.LineWidth = 3
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(2760.0!, 0.9999173!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(5.0!, 1892.0!)
        '
        'XrLine4
        '
        Me.XrLine4.Dpi = 254.0!
        Me.XrLine4.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine4.LineWidth = 3
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(1482.5!, 1.0!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(5.0!, 1891.0!)
        '
        'XrLine3
        '
        Me.XrLine3.Dpi = 254.0!
        Me.XrLine3.LineWidth = 3
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(1483.5!, 1890.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1280.0!, 5.0!)
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.LineWidth = 3
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(1483.5!, 0.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1280.0!, 5.0!)
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(1528.349!, 1270.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1213.491!, 174.9999!)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 0.46469624567183554R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Marka i tip putničkog automobila"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell4.Weight = 1.684310017479229R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 254.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Broj sjedišta"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell5.Weight = 0.6042142904039782R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 254.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Registarski broj vozila"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell6.Weight = 0.711475692116793R
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 0.6195949942291139R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.CanGrow = False
        Me.XrTableCell1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_VOZILO")})
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 10, 0, 254.0!)
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "XrTableCell1"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell1.Weight = 1.6843099420334728R
        Me.XrTableCell1.WordWrap = False
        '
        'XrTableCell2
        '
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_SJEDISTA")})
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 10, 0, 254.0!)
        Me.XrTableCell2.StylePriority.UsePadding = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell2.Weight = 0.6042142842837439R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_REGISTRACIJA")})
        Me.XrTableCell3.Dpi = 254.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 10, 0, 254.0!)
        Me.XrTableCell3.StylePriority.UsePadding = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "XrTableCell3"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell3.Weight = 0.7114757736827833R
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel21.CanGrow = False
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_RELACIJA")})
        Me.XrLabel21.Dpi = 254.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(1658.751!, 1166.813!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 5, 0, 0, 254.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(1083.088!, 40.0!)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UsePadding = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "XrLabel21"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel21.WordWrap = False
        '
        'XrLabel20
        '
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.Dpi = 254.0!
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(1528.35!, 1166.813!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(130.4009!, 40.0!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "Relacija:"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel20.WordWrap = False
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel19.CanGrow = False
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(1582.022!, 1074.209!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(1159.818!, 40.0!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel19.WordWrap = False
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_VOZAC2")})
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(1582.022!, 1005.417!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 5, 0, 0, 254.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(1159.817!, 40.0!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UsePadding = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "XrLabel18"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel18.WordWrap = False
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_VOZAC")})
        Me.XrLabel17.Dpi = 254.0!
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(1582.022!, 931.3334!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 5, 0, 0, 254.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(1159.817!, 39.99994!)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UsePadding = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "XrLabel17"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel17.WordWrap = False
        '
        'XrLabel16
        '
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(1528.35!, 1074.209!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(53.67175!, 40.00012!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "3."
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel16.WordWrap = False
        '
        'XrLabel15
        '
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(1528.35!, 1005.417!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(53.67175!, 40.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "2."
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel15.WordWrap = False
        '
        'XrLabel14
        '
        Me.XrLabel14.CanGrow = False
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(1528.35!, 931.3333!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(53.67188!, 40.00006!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "1."
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel14.WordWrap = False
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(1780.35!, 830.7917!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(625.9283!, 50.0!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Prezime i ime vozača"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel13.WordWrap = False
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(1528.35!, 799.0416!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1168.511!, 5.0!)
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_BROJ")})
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(2410.655!, 706.4377!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(286.2063!, 49.99994!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "XrLabel12"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel12.WordWrap = False
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(2305.956!, 706.4376!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(104.6992!, 50.0!)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "No:"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel11.WordWrap = False
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(1680.028!, 706.4376!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(625.9282!, 50.0!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "PUTNI NALOG"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel10.WordWrap = False
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(1627.0!, 603.2499!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(305.0262!, 40.0!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel9.WordWrap = False
        '
        'XrLabel8
        '
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1528.349!, 603.2499!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(98.65112!, 40.00006!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Serija:"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel8.WordWrap = False
        '
        'XrLabel7
        '
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(2624.668!, 473.6044!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(72.19312!, 40.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "god."
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel7.WordWrap = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_DATUM", "{0:dd.MM.yyyy}")})
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(2388.731!, 463.6042!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(235.937!, 49.99994!)
    End Sub

End Class
