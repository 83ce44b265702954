Partial Class GKDPDVObrazacReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        lblMjesecDo2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblMjesecDo2.LocationFloat = New DevExpress.Utils.PointFloat(628.0001!, 148.5417!)
        lblMjesecDo2.Name = "lblMjesecDo2"
        lblMjesecDo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblMjesecDo2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblMjesecDo2.StylePriority.UseBorders = False
        lblMjesecDo2.StylePriority.UseBorderWidth = False
        lblMjesecDo2.StylePriority.UseFont = False
        lblMjesecDo2.StylePriority.UseTextAlignment = False
        lblMjesecDo2.Text = "8"
        lblMjesecDo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel29
        '
        XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel29.BorderWidth = 1.0!
        XrLabel29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(646.0!, 148.5417!)
        XrLabel29.Name = "XrLabel29"
        XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel29.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        XrLabel29.StylePriority.UseBorders = False
        XrLabel29.StylePriority.UseBorderWidth = False
        XrLabel29.StylePriority.UseFont = False
        XrLabel29.StylePriority.UseTextAlignment = False
        XrLabel29.Text = "/"
        XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel27
        '
        XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel27.BorderWidth = 1.0!
        XrLabel27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(592.0!, 148.5417!)
        XrLabel27.Name = "XrLabel27"
        XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel27.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        XrLabel27.StylePriority.UseBorders = False
        XrLabel27.StylePriority.UseBorderWidth = False
        XrLabel27.StylePriority.UseFont = False
        XrLabel27.StylePriority.UseTextAlignment = False
        XrLabel27.Text = "/"
        XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDanDo2
        '
        lblDanDo2.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblDanDo2.BorderWidth = 1.0!
        lblDanDo2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblDanDo2.LocationFloat = New DevExpress.Utils.PointFloat(573.9999!, 148.5417!)
        lblDanDo2.Name = "lblDanDo2"
        lblDanDo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblDanDo2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblDanDo2.StylePriority.UseBorders = False
        lblDanDo2.StylePriority.UseBorderWidth = False
        lblDanDo2.StylePriority.UseFont = False
        lblDanDo2.StylePriority.UseTextAlignment = False
        lblDanDo2.Text = "8"
        lblDanDo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecOd2
        '
        lblMjesecOd2.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblMjesecOd2.BorderWidth = 1.0!
        lblMjesecOd2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblMjesecOd2.LocationFloat = New DevExpress.Utils.PointFloat(628.0001!, 126.5417!)
        lblMjesecOd2.Name = "lblMjesecOd2"
        lblMjesecOd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblMjesecOd2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblMjesecOd2.StylePriority.UseBorders = False
        lblMjesecOd2.StylePriority.UseBorderWidth = False
        lblMjesecOd2.StylePriority.UseFont = False
        lblMjesecOd2.StylePriority.UseTextAlignment = False
        lblMjesecOd2.Text = "8"
        lblMjesecOd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecOd1
        '
        lblMjesecOd1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblMjesecOd1.BorderWidth = 1.0!
        lblMjesecOd1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblMjesecOd1.LocationFloat = New DevExpress.Utils.PointFloat(610.0001!, 126.5417!)
        lblMjesecOd1.Name = "lblMjesecOd1"
        lblMjesecOd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblMjesecOd1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblMjesecOd1.StylePriority.UseBorders = False
        lblMjesecOd1.StylePriority.UseBorderWidth = False
        lblMjesecOd1.StylePriority.UseFont = False
        lblMjesecOd1.StylePriority.UseTextAlignment = False
        lblMjesecOd1.Text = "8"
        lblMjesecOd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel17
        '
        XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel17.BorderWidth = 1.0!
        XrLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(646.0002!, 126.5417!)
        XrLabel17.Name = "XrLabel17"
        XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel17.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        XrLabel17.StylePriority.UseBorders = False
        XrLabel17.StylePriority.UseBorderWidth = False
        XrLabel17.StylePriority.UseFont = False
        XrLabel17.StylePriority.UseTextAlignment = False
        XrLabel17.Text = "/"
        XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDanOd2
        '
        lblDanOd2.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblDanOd2.BorderWidth = 1.0!
        lblDanOd2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblDanOd2.LocationFloat = New DevExpress.Utils.PointFloat(573.9999!, 126.5417!)
        lblDanOd2.Name = "lblDanOd2"
        lblDanOd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblDanOd2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblDanOd2.StylePriority.UseBorders = False
        lblDanOd2.StylePriority.UseBorderWidth = False
        lblDanOd2.StylePriority.UseFont = False
        lblDanOd2.StylePriority.UseTextAlignment = False
        lblDanOd2.Text = "1"
        lblDanOd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDanDo1
        '
        lblDanDo1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblDanDo1.BorderWidth = 1.0!
        lblDanDo1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblDanDo1.LocationFloat = New DevExpress.Utils.PointFloat(555.9999!, 148.5417!)
        lblDanDo1.Name = "lblDanDo1"
        lblDanDo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblDanDo1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblDanDo1.StylePriority.UseBorders = False
        lblDanDo1.StylePriority.UseBorderWidth = False
        lblDanDo1.StylePriority.UseFont = False
        lblDanDo1.StylePriority.UseTextAlignment = False
        lblDanDo1.Text = "8"
        lblDanDo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDanOd1
        '
        lblDanOd1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblDanOd1.BorderWidth = 1.0!
        lblDanOd1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblDanOd1.LocationFloat = New DevExpress.Utils.PointFloat(556.0001!, 126.5417!)
        lblDanOd1.Name = "lblDanOd1"
        lblDanOd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblDanOd1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblDanOd1.StylePriority.UseBorders = False
        lblDanOd1.StylePriority.UseBorderWidth = False
        lblDanOd1.StylePriority.UseFont = False
        lblDanOd1.StylePriority.UseTextAlignment = False
        lblDanOd1.Text = "0"
        lblDanOd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaDo4
        '
        lblGodinaDo4.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblGodinaDo4.BorderWidth = 1.0!
        lblGodinaDo4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblGodinaDo4.LocationFloat = New DevExpress.Utils.PointFloat(717.9999!, 148.5417!)
        lblGodinaDo4.Name = "lblGodinaDo4"
        lblGodinaDo4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblGodinaDo4.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblGodinaDo4.StylePriority.UseBorders = False
        lblGodinaDo4.StylePriority.UseBorderWidth = False
        lblGodinaDo4.StylePriority.UseFont = False
        lblGodinaDo4.StylePriority.UseTextAlignment = False
        lblGodinaDo4.Text = "8"
        lblGodinaDo4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaDo3
        '
        lblGodinaDo3.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblGodinaDo3.BorderWidth = 1.0!
        lblGodinaDo3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblGodinaDo3.LocationFloat = New DevExpress.Utils.PointFloat(700.0002!, 148.5417!)
        lblGodinaDo3.Name = "lblGodinaDo3"
        lblGodinaDo3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblGodinaDo3.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblGodinaDo3.StylePriority.UseBorders = False
        lblGodinaDo3.StylePriority.UseBorderWidth = False
        lblGodinaDo3.StylePriority.UseFont = False
        lblGodinaDo3.StylePriority.UseTextAlignment = False
        lblGodinaDo3.Text = "8"
        lblGodinaDo3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB1
        '
        lblJIB1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB1.BorderWidth = 1.0!
        lblJIB1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        lblJIB1.LocationFloat = New DevExpress.Utils.PointFloat(508.9999!, 92.99998!)
        lblJIB1.Name = "lblJIB1"
        lblJIB1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB1.SizeF = New System.Drawing.SizeF(19.0!, 18.0!)
        lblJIB1.StylePriority.UseBorders = False
        lblJIB1.StylePriority.UseBorderWidth = False
        lblJIB1.StylePriority.UseFont = False
        lblJIB1.StylePriority.UseTextAlignment = False
        lblJIB1.Text = "8"
        lblJIB1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB2
        '
        lblJIB2.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB2.BorderWidth = 1.0!
        lblJIB2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        lblJIB2.LocationFloat = New DevExpress.Utils.PointFloat(527.9999!, 93.00001!)
        lblJIB2.Name = "lblJIB2"
        lblJIB2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB2.SizeF = New System.Drawing.SizeF(19.0!, 18.0!)
        lblJIB2.StylePriority.UseBorders = False
        lblJIB2.StylePriority.UseBorderWidth = False
        lblJIB2.StylePriority.UseFont = False
        lblJIB2.StylePriority.UseTextAlignment = False
        lblJIB2.Text = "8"
        lblJIB2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB3
        '
        lblJIB3.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB3.BorderWidth = 1.0!
        lblJIB3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        lblJIB3.LocationFloat = New DevExpress.Utils.PointFloat(546.9999!, 93.00001!)
        lblJIB3.Name = "lblJIB3"
        lblJIB3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB3.SizeF = New System.Drawing.SizeF(19.0!, 18.0!)
        lblJIB3.StylePriority.UseBorders = False
        lblJIB3.StylePriority.UseBorderWidth = False
        lblJIB3.StylePriority.UseFont = False
        lblJIB3.StylePriority.UseTextAlignment = False
        lblJIB3.Text = "8"
        lblJIB3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB4
        '
        lblJIB4.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB4.BorderWidth = 1.0!
        lblJIB4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        lblJIB4.LocationFloat = New DevExpress.Utils.PointFloat(565.9999!, 93.00001!)
        lblJIB4.Name = "lblJIB4"
        lblJIB4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB4.SizeF = New System.Drawing.SizeF(19.0!, 18.0!)
        lblJIB4.StylePriority.UseBorders = False
        lblJIB4.StylePriority.UseBorderWidth = False
        lblJIB4.StylePriority.UseFont = False
        lblJIB4.StylePriority.UseTextAlignment = False
        lblJIB4.Text = "8"
        lblJIB4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB5
        '
        lblJIB5.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB5.BorderWidth = 1.0!
        lblJIB5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        lblJIB5.LocationFloat = New DevExpress.Utils.PointFloat(584.9999!, 93.00001!)
        lblJIB5.Name = "lblJIB5"
        lblJIB5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB5.SizeF = New System.Drawing.SizeF(19.0!, 18.0!)
        lblJIB5.StylePriority.UseBorders = False
        lblJIB5.StylePriority.UseBorderWidth = False
        lblJIB5.StylePriority.UseFont = False
        lblJIB5.StylePriority.UseTextAlignment = False
        lblJIB5.Text = "8"
        lblJIB5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB6
        '
        lblJIB6.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB6.BorderWidth = 1.0!
        lblJIB6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        lblJIB6.LocationFloat = New DevExpress.Utils.PointFloat(603.9999!, 93.00001!)
        lblJIB6.Name = "lblJIB6"
        lblJIB6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB6.SizeF = New System.Drawing.SizeF(19.0!, 18.0!)
        lblJIB6.StylePriority.UseBorders = False
        lblJIB6.StylePriority.UseBorderWidth = False
        lblJIB6.StylePriority.UseFont = False
        lblJIB6.StylePriority.UseTextAlignment = False
        lblJIB6.Text = "8"
        lblJIB6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB7
        '
        lblJIB7.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB7.BorderWidth = 1.0!
        lblJIB7.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        lblJIB7.LocationFloat = New DevExpress.Utils.PointFloat(622.9999!, 93.00001!)
        lblJIB7.Name = "lblJIB7"
        lblJIB7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB7.SizeF = New System.Drawing.SizeF(19.0!, 18.0!)
        lblJIB7.StylePriority.UseBorders = False
        lblJIB7.StylePriority.UseBorderWidth = False
        lblJIB7.StylePriority.UseFont = False
        lblJIB7.StylePriority.UseTextAlignment = False
        lblJIB7.Text = "8"
        lblJIB7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB8
        '
        lblJIB8.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB8.BorderWidth = 1.0!
        lblJIB8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        lblJIB8.LocationFloat = New DevExpress.Utils.PointFloat(641.9998!, 93.00001!)
        lblJIB8.Name = "lblJIB8"
        lblJIB8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB8.SizeF = New System.Drawing.SizeF(19.0!, 18.0!)
        lblJIB8.StylePriority.UseBorders = False
        lblJIB8.StylePriority.UseBorderWidth = False
        lblJIB8.StylePriority.UseFont = False
        lblJIB8.StylePriority.UseTextAlignment = False
        lblJIB8.Text = "8"
        lblJIB8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB9
        '
        lblJIB9.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB9.BorderWidth = 1.0!
        lblJIB9.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        lblJIB9.LocationFloat = New DevExpress.Utils.PointFloat(660.9999!, 93.00001!)
        lblJIB9.Name = "lblJIB9"
        lblJIB9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB9.SizeF = New System.Drawing.SizeF(19.0!, 18.0!)
        lblJIB9.StylePriority.UseBorders = False
        lblJIB9.StylePriority.UseBorderWidth = False
        lblJIB9.StylePriority.UseFont = False
        lblJIB9.StylePriority.UseTextAlignment = False
        lblJIB9.Text = "8"
        lblJIB9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB10
        '
        lblJIB10.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB10.BorderWidth = 1.0!
        lblJIB10.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        lblJIB10.LocationFloat = New DevExpress.Utils.PointFloat(679.9999!, 93.00001!)
        lblJIB10.Name = "lblJIB10"
        lblJIB10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB10.SizeF = New System.Drawing.SizeF(19.0!, 18.0!)
        lblJIB10.StylePriority.UseBorders = False
        lblJIB10.StylePriority.UseBorderWidth = False
        lblJIB10.StylePriority.UseFont = False
        lblJIB10.StylePriority.UseTextAlignment = False
        lblJIB10.Text = "8"
        lblJIB10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB11
        '
        lblJIB11.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB11.BorderWidth = 1.0!
        lblJIB11.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        lblJIB11.LocationFloat = New DevExpress.Utils.PointFloat(698.9999!, 93.00001!)
        lblJIB11.Name = "lblJIB11"
        lblJIB11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB11.SizeF = New System.Drawing.SizeF(19.0!, 18.0!)
        lblJIB11.StylePriority.UseBorders = False
        lblJIB11.StylePriority.UseBorderWidth = False
        lblJIB11.StylePriority.UseFont = False
        lblJIB11.StylePriority.UseTextAlignment = False
        lblJIB11.Text = "8"
        lblJIB11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB12
        '
        lblJIB12.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB12.BorderWidth = 1.0!
        lblJIB12.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        lblJIB12.LocationFloat = New DevExpress.Utils.PointFloat(717.9999!, 93.0!)
        lblJIB12.Name = "lblJIB12"
        lblJIB12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB12.SizeF = New System.Drawing.SizeF(19.0!, 18.0!)
        lblJIB12.StylePriority.UseBorders = False
        lblJIB12.StylePriority.UseBorderWidth = False
        lblJIB12.StylePriority.UseFont = False
        lblJIB12.StylePriority.UseTextAlignment = False
        lblJIB12.Text = "8"
        lblJIB12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(393.0555!, 84.54164!)
        XrLabel4.Name = "XrLabel4"
        XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 2, 0, 100.0!)
        XrLabel4.SizeF = New System.Drawing.SizeF(353.9444!, 32.0!)
        XrLabel4.StylePriority.UseBorders = False
        XrLabel4.StylePriority.UseFont = False
        XrLabel4.StylePriority.UsePadding = False
        XrLabel4.Text = "2. Identifikacioni broj"
        '
        'XrLabel9
        '
        XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.000445048!, 180.5416!)
        XrLabel9.Name = "XrLabel9"
        XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 2, 0, 100.0!)
        XrLabel9.SizeF = New System.Drawing.SizeF(80.20834!, 30.80556!)
        XrLabel9.StylePriority.UseBorders = False
        XrLabel9.StylePriority.UseFont = False
        XrLabel9.StylePriority.UsePadding = False
        XrLabel9.Text = "6. Djelatnost"
        '
        'lblDjelatnost
        '
        lblDjelatnost.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblDjelatnost.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblDjelatnost.LocationFloat = New DevExpress.Utils.PointFloat(80.20878!, 180.5416!)
        lblDjelatnost.Name = "lblDjelatnost"
        lblDjelatnost.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 2, 0, 100.0!)
        lblDjelatnost.SizeF = New System.Drawing.SizeF(312.8468!, 30.80559!)
        lblDjelatnost.StylePriority.UseBorders = False
        lblDjelatnost.StylePriority.UseFont = False
        lblDjelatnost.StylePriority.UsePadding = False
        lblDjelatnost.Text = "XrLabel3"
        '
        'XrLabel7
        '
        XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.Left
        XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 148.5417!)
        XrLabel7.Name = "XrLabel7"
        XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 2, 0, 100.0!)
        XrLabel7.SizeF = New System.Drawing.SizeF(80.20833!, 31.99997!)
        XrLabel7.StylePriority.UseBorders = False
        XrLabel7.StylePriority.UseFont = False
        XrLabel7.StylePriority.UsePadding = False
        XrLabel7.Text = "4. Telefon"
        '
        'lblTelefon
        '
        lblTelefon.Borders = DevExpress.XtraPrinting.BorderSide.Right
        lblTelefon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblTelefon.LocationFloat = New DevExpress.Utils.PointFloat(80.20878!, 148.5417!)
        lblTelefon.Name = "lblTelefon"
        lblTelefon.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 2, 0, 100.0!)
        lblTelefon.SizeF = New System.Drawing.SizeF(312.8468!, 32.00002!)
        lblTelefon.StylePriority.UseBorders = False
        lblTelefon.StylePriority.UseFont = False
        lblTelefon.StylePriority.UsePadding = False
        lblTelefon.Text = "XrLabel3"
        '
        'XrLabel5
        '
        XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 116.5416!)
        XrLabel5.Name = "XrLabel5"
        XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel5.SizeF = New System.Drawing.SizeF(80.20832!, 32.00002!)
        XrLabel5.StylePriority.UseBorders = False
        XrLabel5.StylePriority.UseFont = False
        XrLabel5.StylePriority.UsePadding = False
        XrLabel5.Text = "3. Adresa"
        '
        'lblAdresa
        '
        lblAdresa.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblAdresa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblAdresa.LocationFloat = New DevExpress.Utils.PointFloat(80.20834!, 116.5416!)
        lblAdresa.Name = "lblAdresa"
        lblAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 2, 0, 100.0!)
        lblAdresa.SizeF = New System.Drawing.SizeF(312.8472!, 32.0!)
        lblAdresa.StylePriority.UseBorders = False
        lblAdresa.StylePriority.UseFont = False
        lblAdresa.StylePriority.UsePadding = False
        lblAdresa.Text = "XrLabel3"
        '
        'lblNaziv
        '
        lblNaziv.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(80.20834!, 84.54164!)
        lblNaziv.Name = "lblNaziv"
        lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 2, 0, 100.0!)
        lblNaziv.SizeF = New System.Drawing.SizeF(312.8472!, 32.0!)
        lblNaziv.StylePriority.UseBorders = False
        lblNaziv.StylePriority.UseFont = False
        lblNaziv.StylePriority.UsePadding = False
        lblNaziv.Text = "XrLabel3"
        '
        'XrLabel3
        '
        XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 84.54164!)
        XrLabel3.Name = "XrLabel3"
        XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 2, 0, 100.0!)
        XrLabel3.SizeF = New System.Drawing.SizeF(80.20832!, 32.0!)
        XrLabel3.StylePriority.UseBorders = False
        XrLabel3.StylePriority.UseFont = False
        XrLabel3.StylePriority.UsePadding = False
        XrLabel3.Text = "1. Naziv"
        '
        'XrLabel2
        '
        XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.000445048!, 58.41665!)
        XrLabel2.Name = "XrLabel2"
        XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel2.SizeF = New System.Drawing.SizeF(746.9996!, 26.12499!)
        XrLabel2.StylePriority.UseBorders = False
        XrLabel2.StylePriority.UseFont = False
        XrLabel2.StylePriority.UseTextAlignment = False
        XrLabel2.Text = "I PODACI O POREZNOM OBVEZNIKU"
        XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel1
        '
        XrLabel1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.000445048!, 21.875!)
        XrLabel1.Name = "XrLabel1"
        XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel1.SizeF = New System.Drawing.SizeF(746.9996!, 26.12499!)
        XrLabel1.StylePriority.UseFont = False
        XrLabel1.StylePriority.UseTextAlignment = False
        XrLabel1.Text = "DODATAK UZ PDV PRIJAVU"
        XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel61
        '
        XrLabel61.Font = New System.Drawing.Font("Tahoma", 11.0!)
        XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(630.7498!, 0.0!)
        XrLabel61.Name = "XrLabel61"
        XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel61.SizeF = New System.Drawing.SizeF(116.2501!, 21.875!)
        XrLabel61.StylePriority.UseFont = False
        XrLabel61.StylePriority.UseTextAlignment = False
        XrLabel61.Text = "Obrazac D PDV"
        XrLabel61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'TopMargin
        '
        TopMargin.HeightF = 40.0!
        TopMargin.Name = "TopMargin"
        TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        BottomMargin.HeightF = 40.0!
        BottomMargin.Name = "BottomMargin"
        BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Izvjestaji1
        '
        Izvjestaji1.DataSetName = "Izvjestaji"
        Izvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GKDPDVObrazacReport
        '
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Detail, TopMargin, BottomMargin})
        DataMember = "DPDV"
        DataSource = Izvjestaji1
        Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        PageHeight = 1169
        PageWidth = 827
        PaperKind = System.Drawing.Printing.PaperKind.A4
        ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Version = "13.1"
        CType(Izvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
