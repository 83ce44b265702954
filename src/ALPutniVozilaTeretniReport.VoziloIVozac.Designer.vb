Partial Class ALPutniVozilaTeretniReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'XrTableCell104
        '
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
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(2296.861!, 1784.829!)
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
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(1582.022!, 1784.829!)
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
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(2209.647!, 1747.347!)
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
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(1582.022!, 1650.156!)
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
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow1, Me.XrTableRow46, Me.XrTableRow48, Me.XrTableRow47})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1170.0!, 350.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell502, Me.XrTableCell4, Me.XrTableCell497, Me.XrTableCell5, Me.XrTableCell6})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 0.43371675982060987R
        '
        'XrTableCell502
        '
        Me.XrTableCell502.Dpi = 254.0!
        Me.XrTableCell502.Name = "XrTableCell502"
        Me.XrTableCell502.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 11, 0, 254.0!)
        Me.XrTableCell502.StylePriority.UsePadding = False
        Me.XrTableCell502.StylePriority.UseTextAlignment = False
        Me.XrTableCell502.Text = "Marka i tip motornog vozila"
        Me.XrTableCell502.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell502.Weight = 1.4091575790671338R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UsePadding = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Sopstvena masa (t)"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell4.Weight = 0.37083093760404173R
        '
        'XrTableCell497
        '
        Me.XrTableCell497.Dpi = 254.0!
        Me.XrTableCell497.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrTableCell497.Name = "XrTableCell497"
        Me.XrTableCell497.Padding = New DevExpress.XtraPrinting.PaddingInfo(13, 13, 0, 0, 254.0!)
        Me.XrTableCell497.StylePriority.UseFont = False
        Me.XrTableCell497.StylePriority.UsePadding = False
        Me.XrTableCell497.StylePriority.UseTextAlignment = False
        Me.XrTableCell497.Text = "Nosivost (t)"
        Me.XrTableCell497.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell497.Weight = 0.3708309506898449R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 254.0!
        Me.XrTableCell5.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Ukupna masa (t)"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell5.Weight = 0.37083093989248617R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 254.0!
        Me.XrTableCell6.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Registarski broj vozila"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell6.Weight = 0.3708309511079647R
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell503, Me.XrTableCell498, Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 0.43371675552321054R
        '
        'XrTableCell503
        '
        Me.XrTableCell503.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_VOZILO")})
        Me.XrTableCell503.Dpi = 254.0!
        Me.XrTableCell503.Name = "XrTableCell503"
        Me.XrTableCell503.Text = "XrTableCell503"
        Me.XrTableCell503.Weight = 1.409157597928569R
        '
        'XrTableCell498
        '
        Me.XrTableCell498.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_SJEDISTA", "{0:n2}")})
        Me.XrTableCell498.Dpi = 254.0!
        Me.XrTableCell498.Name = "XrTableCell498"
        Me.XrTableCell498.Text = "XrTableCell498"
        Me.XrTableCell498.Weight = 0.37083093760403996R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.CanGrow = False
        Me.XrTableCell1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_NOSIVOST", "{0:n2}")})
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "XrTableCell1"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell1.Weight = 0.3708309506898412R
        Me.XrTableCell1.WordWrap = False
        '
        'XrTableCell2
        '
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_UKUPNAMASA", "{0:n2}")})
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrTableCell2.StylePriority.UsePadding = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell2.Weight = 0.37083095263368904R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_REGISTRACIJA")})
        Me.XrTableCell3.Dpi = 254.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrTableCell3.StylePriority.UsePadding = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "XrTableCell3"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell3.Weight = 0.3708309195053319R
        '
        'XrTableRow46
        '
        Me.XrTableRow46.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell504, Me.XrTableCell499, Me.XrTableCell300, Me.XrTableCell303, Me.XrTableCell304})
        Me.XrTableRow46.Dpi = 254.0!
        Me.XrTableRow46.Name = "XrTableRow46"
        Me.XrTableRow46.Weight = 0.4337167512258216R
        '
        'XrTableCell504
        '
        Me.XrTableCell504.CanGrow = False
        Me.XrTableCell504.Dpi = 254.0!
        Me.XrTableCell504.Name = "XrTableCell504"
        Me.XrTableCell504.Text = "Marka i tip priključnog vozila"
        Me.XrTableCell504.Weight = 1.409157597928569R
        '
        'XrTableCell499
        '
        Me.XrTableCell499.Dpi = 254.0!
        Me.XrTableCell499.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrTableCell499.Name = "XrTableCell499"
        Me.XrTableCell499.StylePriority.UseFont = False
        Me.XrTableCell499.Text = "Sopstvena masa (t)"
        Me.XrTableCell499.Weight = 0.37083093760403996R
        '
        'XrTableCell300
        '
        Me.XrTableCell300.Dpi = 254.0!
        Me.XrTableCell300.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrTableCell300.Name = "XrTableCell300"
        Me.XrTableCell300.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 11, 0, 254.0!)
        Me.XrTableCell300.StylePriority.UseFont = False
        Me.XrTableCell300.StylePriority.UsePadding = False
        Me.XrTableCell300.StylePriority.UseTextAlignment = False
        Me.XrTableCell300.Text = "Nosivost (t)"
        Me.XrTableCell300.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell300.Weight = 0.3708309506898412R
        '
        'XrTableCell303
        '
        Me.XrTableCell303.Dpi = 254.0!
        Me.XrTableCell303.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrTableCell303.Name = "XrTableCell303"
        Me.XrTableCell303.StylePriority.UseFont = False
        Me.XrTableCell303.Text = "Ukupna masa (t)"
        Me.XrTableCell303.Weight = 0.37083095263368904R
        '
        'XrTableCell304
        '
        Me.XrTableCell304.Dpi = 254.0!
        Me.XrTableCell304.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrTableCell304.Name = "XrTableCell304"
        Me.XrTableCell304.StylePriority.UseFont = False
        Me.XrTableCell304.Text = "Registarski broj vozila"
        Me.XrTableCell304.Weight = 0.3708309195053319R
        '
        'XrTableRow48
        '
        Me.XrTableRow48.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell505, Me.XrTableCell500, Me.XrTableCell494, Me.XrTableCell495, Me.XrTableCell496})
        Me.XrTableRow48.Dpi = 254.0!
        Me.XrTableRow48.Name = "XrTableRow48"
        Me.XrTableRow48.Weight = 0.43371675122582165R
        '
        'XrTableCell505
        '
        Me.XrTableCell505.Dpi = 254.0!
        Me.XrTableCell505.Name = "XrTableCell505"
        Me.XrTableCell505.Weight = 1.409157597928569R
        '
        'XrTableCell500
        '
        Me.XrTableCell500.Dpi = 254.0!
        Me.XrTableCell500.Name = "XrTableCell500"
        Me.XrTableCell500.Weight = 0.37083093760403996R
        '
        'XrTableCell494
        '
        Me.XrTableCell494.Dpi = 254.0!
        Me.XrTableCell494.Name = "XrTableCell494"
        Me.XrTableCell494.Weight = 0.3708309506898412R
        '
        'XrTableCell495
        '
        Me.XrTableCell495.Dpi = 254.0!
        Me.XrTableCell495.Name = "XrTableCell495"
        Me.XrTableCell495.Weight = 0.37083095263368904R
        '
        'XrTableCell496
        '
        Me.XrTableCell496.Dpi = 254.0!
        Me.XrTableCell496.Name = "XrTableCell496"
        Me.XrTableCell496.Weight = 0.3708309195053319R
        '
        'XrTableRow47
        '
        Me.XrTableRow47.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell506, Me.XrTableCell501, Me.XrTableCell305, Me.XrTableCell306, Me.XrTableCell307})
        Me.XrTableRow47.Dpi = 254.0!
        Me.XrTableRow47.Name = "XrTableRow47"
        Me.XrTableRow47.Weight = 0.43371684576857517R
        '
        'XrTableCell506
        '
        Me.XrTableCell506.Dpi = 254.0!
        Me.XrTableCell506.Name = "XrTableCell506"
        Me.XrTableCell506.Weight = 1.409157597928569R
        '
        'XrTableCell501
        '
        Me.XrTableCell501.Dpi = 254.0!
        Me.XrTableCell501.Name = "XrTableCell501"
        Me.XrTableCell501.Weight = 0.37083093760403996R
        '
        'XrTableCell305
        '
        Me.XrTableCell305.Dpi = 254.0!
        Me.XrTableCell305.Name = "XrTableCell305"
        Me.XrTableCell305.Weight = 0.3708309506898412R
        '
        'XrTableCell306
        '
        Me.XrTableCell306.Dpi = 254.0!
        Me.XrTableCell306.Name = "XrTableCell306"
        Me.XrTableCell306.Weight = 0.37083095263368904R
        '
        'XrTableCell307
        '
        Me.XrTableCell307.Dpi = 254.0!
        Me.XrTableCell307.Name = "XrTableCell307"
        Me.XrTableCell307.Weight = 0.3708309195053319R
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel21.CanGrow = False
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniVozila.PV_RELACIJA")})
        Me.XrLabel21.Dpi = 254.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(1658.752!, 1200.0!)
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
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(1528.35!, 1200.0!)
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
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(1582.022!, 1050.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(530.1082!, 40.0!)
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
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(1582.022!, 975.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 5, 0, 0, 254.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(530.1082!, 40.0!)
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
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(1582.022!, 900.0002!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 5, 0, 0, 254.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(530.1084!, 39.99988!)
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
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(1528.35!, 1050.0!)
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
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(1528.35!, 975.0!)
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
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(1528.35!, 900.0!)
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
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(1528.35!, 828.1458!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(583.7804!, 50.00006!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Prezime i ime vozača i suvozača"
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
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(2305.955!, 473.6044!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(82.77612!, 40.0!)
        Me.XrLabel5.StylePriority.UseFont = False
    End Sub
End Class
