Partial Class PLSpecifikacijaFBiHReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblMjesecDo2
        '
        Me.lblMjesecDo2.Name = "lblMjesecDo2"
        Me.lblMjesecDo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjesecDo2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblMjesecDo2.StylePriority.UseBorders = False
        Me.lblMjesecDo2.StylePriority.UseBorderWidth = False
        Me.lblMjesecDo2.StylePriority.UseFont = False
        Me.lblMjesecDo2.StylePriority.UseTextAlignment = False
        Me.lblMjesecDo2.Text = "8"
        Me.lblMjesecDo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel29
        '
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel29.BorderWidth = 1.0!
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(628.8195!, 107.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseBorderWidth = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "/"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel27
        '
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel27.BorderWidth = 1.0!
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(574.8195!, 107.0!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseBorderWidth = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "/"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDanDo2
        '
        Me.lblDanDo2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDanDo2.BorderWidth = 1.0!
        Me.lblDanDo2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDanDo2.LocationFloat = New DevExpress.Utils.PointFloat(556.8194!, 107.0!)
        Me.lblDanDo2.Name = "lblDanDo2"
        Me.lblDanDo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDanDo2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblDanDo2.StylePriority.UseBorders = False
        Me.lblDanDo2.StylePriority.UseBorderWidth = False
        Me.lblDanDo2.StylePriority.UseFont = False
        Me.lblDanDo2.StylePriority.UseTextAlignment = False
        Me.lblDanDo2.Text = "8"
        Me.lblDanDo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecOd2
        '
        Me.lblMjesecOd2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMjesecOd2.BorderWidth = 1.0!
        Me.lblMjesecOd2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjesecOd2.LocationFloat = New DevExpress.Utils.PointFloat(610.8196!, 85.0!)
        Me.lblMjesecOd2.Name = "lblMjesecOd2"
        Me.lblMjesecOd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjesecOd2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblMjesecOd2.StylePriority.UseBorders = False
        Me.lblMjesecOd2.StylePriority.UseBorderWidth = False
        Me.lblMjesecOd2.StylePriority.UseFont = False
        Me.lblMjesecOd2.StylePriority.UseTextAlignment = False
        Me.lblMjesecOd2.Text = "8"
        Me.lblMjesecOd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecOd1
        '
        Me.lblMjesecOd1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMjesecOd1.BorderWidth = 1.0!
        Me.lblMjesecOd1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjesecOd1.LocationFloat = New DevExpress.Utils.PointFloat(592.8196!, 85.0!)
        Me.lblMjesecOd1.Name = "lblMjesecOd1"
        Me.lblMjesecOd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjesecOd1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblMjesecOd1.StylePriority.UseBorders = False
        Me.lblMjesecOd1.StylePriority.UseBorderWidth = False
        Me.lblMjesecOd1.StylePriority.UseFont = False
        Me.lblMjesecOd1.StylePriority.UseTextAlignment = False
        Me.lblMjesecOd1.Text = "8"
        Me.lblMjesecOd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel17.BorderWidth = 1.0!
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(628.8196!, 85.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseBorderWidth = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "/"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel15.BorderWidth = 1.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(556.8195!, 85.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseBorderWidth = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "1"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDanDo1
        '
        Me.lblDanDo1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDanDo1.BorderWidth = 1.0!
        Me.lblDanDo1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDanDo1.LocationFloat = New DevExpress.Utils.PointFloat(538.8194!, 107.0!)
        Me.lblDanDo1.Name = "lblDanDo1"
        Me.lblDanDo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDanDo1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblDanDo1.StylePriority.UseBorders = False
        Me.lblDanDo1.StylePriority.UseBorderWidth = False
        Me.lblDanDo1.StylePriority.UseFont = False
        Me.lblDanDo1.StylePriority.UseTextAlignment = False
        Me.lblDanDo1.Text = "8"
        Me.lblDanDo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB13
        '
        Me.lblJIB13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB13.BorderWidth = 1.0!
        Me.lblJIB13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB13.LocationFloat = New DevExpress.Utils.PointFloat(692.8195!, 33.0!)
        Me.lblJIB13.Name = "lblJIB13"
        Me.lblJIB13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB13.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB13.StylePriority.UseBorders = False
        Me.lblJIB13.StylePriority.UseBorderWidth = False
        Me.lblJIB13.StylePriority.UseFont = False
        Me.lblJIB13.StylePriority.UseTextAlignment = False
        Me.lblJIB13.Text = "8"
        Me.lblJIB13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB12
        '
        Me.lblJIB12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB12.BorderWidth = 1.0!
        Me.lblJIB12.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB12.LocationFloat = New DevExpress.Utils.PointFloat(670.8195!, 33.0!)
        Me.lblJIB12.Name = "lblJIB12"
        Me.lblJIB12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB12.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB12.StylePriority.UseBorders = False
        Me.lblJIB12.StylePriority.UseBorderWidth = False
        Me.lblJIB12.StylePriority.UseFont = False
        Me.lblJIB12.StylePriority.UseTextAlignment = False
        Me.lblJIB12.Text = "8"
        Me.lblJIB12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB11
        '
        Me.lblJIB11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB11.BorderWidth = 1.0!
        Me.lblJIB11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB11.LocationFloat = New DevExpress.Utils.PointFloat(648.8195!, 33.0!)
        Me.lblJIB11.Name = "lblJIB11"
        Me.lblJIB11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB11.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB11.StylePriority.UseBorders = False
        Me.lblJIB11.StylePriority.UseBorderWidth = False
        Me.lblJIB11.StylePriority.UseFont = False
        Me.lblJIB11.StylePriority.UseTextAlignment = False
        Me.lblJIB11.Text = "8"
        Me.lblJIB11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB10
        '
        Me.lblJIB10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB10.BorderWidth = 1.0!
        Me.lblJIB10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB10.LocationFloat = New DevExpress.Utils.PointFloat(626.8195!, 33.0!)
        Me.lblJIB10.Name = "lblJIB10"
        Me.lblJIB10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB10.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB10.StylePriority.UseBorders = False
        Me.lblJIB10.StylePriority.UseBorderWidth = False
        Me.lblJIB10.StylePriority.UseFont = False
        Me.lblJIB10.StylePriority.UseTextAlignment = False
        Me.lblJIB10.Text = "8"
        Me.lblJIB10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB9
        '
        Me.lblJIB9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB9.BorderWidth = 1.0!
        Me.lblJIB9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB9.LocationFloat = New DevExpress.Utils.PointFloat(604.8194!, 33.0!)
        Me.lblJIB9.Name = "lblJIB9"
        Me.lblJIB9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB9.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB9.StylePriority.UseBorders = False
        Me.lblJIB9.StylePriority.UseBorderWidth = False
        Me.lblJIB9.StylePriority.UseFont = False
        Me.lblJIB9.StylePriority.UseTextAlignment = False
        Me.lblJIB9.Text = "8"
        Me.lblJIB9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB8
        '
        Me.lblJIB8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB8.BorderWidth = 1.0!
        Me.lblJIB8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB8.LocationFloat = New DevExpress.Utils.PointFloat(582.8193!, 33.0!)
        Me.lblJIB8.Name = "lblJIB8"
        Me.lblJIB8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB8.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB8.StylePriority.UseBorders = False
        Me.lblJIB8.StylePriority.UseBorderWidth = False
        Me.lblJIB8.StylePriority.UseFont = False
        Me.lblJIB8.StylePriority.UseTextAlignment = False
        Me.lblJIB8.Text = "8"
        Me.lblJIB8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB7
        '
        Me.lblJIB7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB7.BorderWidth = 1.0!
        Me.lblJIB7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB7.LocationFloat = New DevExpress.Utils.PointFloat(560.8194!, 33.0!)
        Me.lblJIB7.Name = "lblJIB7"
        Me.lblJIB7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB7.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB7.StylePriority.UseBorders = False
        Me.lblJIB7.StylePriority.UseBorderWidth = False
        Me.lblJIB7.StylePriority.UseFont = False
        Me.lblJIB7.StylePriority.UseTextAlignment = False
        Me.lblJIB7.Text = "8"
        Me.lblJIB7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB6
        '
        Me.lblJIB6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB6.BorderWidth = 1.0!
        Me.lblJIB6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB6.LocationFloat = New DevExpress.Utils.PointFloat(538.8194!, 33.0!)
        Me.lblJIB6.Name = "lblJIB6"
        Me.lblJIB6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB6.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB6.StylePriority.UseBorders = False
        Me.lblJIB6.StylePriority.UseBorderWidth = False
        Me.lblJIB6.StylePriority.UseFont = False
        Me.lblJIB6.StylePriority.UseTextAlignment = False
        Me.lblJIB6.Text = "8"
        Me.lblJIB6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB5
        '
        Me.lblJIB5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB5.BorderWidth = 1.0!
        Me.lblJIB5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB5.LocationFloat = New DevExpress.Utils.PointFloat(516.8194!, 33.0!)
        Me.lblJIB5.Name = "lblJIB5"
        Me.lblJIB5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB5.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB5.StylePriority.UseBorders = False
        Me.lblJIB5.StylePriority.UseBorderWidth = False
        Me.lblJIB5.StylePriority.UseFont = False
        Me.lblJIB5.StylePriority.UseTextAlignment = False
        Me.lblJIB5.Text = "8"
        Me.lblJIB5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB4
        '
        Me.lblJIB4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB4.BorderWidth = 1.0!
        Me.lblJIB4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB4.LocationFloat = New DevExpress.Utils.PointFloat(494.8194!, 33.0!)
        Me.lblJIB4.Name = "lblJIB4"
        Me.lblJIB4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB4.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB4.StylePriority.UseBorders = False
        Me.lblJIB4.StylePriority.UseBorderWidth = False
        Me.lblJIB4.StylePriority.UseFont = False
        Me.lblJIB4.StylePriority.UseTextAlignment = False
        Me.lblJIB4.Text = "8"
        Me.lblJIB4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB3
        '
        Me.lblJIB3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB3.BorderWidth = 1.0!
        Me.lblJIB3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB3.LocationFloat = New DevExpress.Utils.PointFloat(472.8194!, 33.0!)
        Me.lblJIB3.Name = "lblJIB3"
        Me.lblJIB3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB3.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB3.StylePriority.UseBorders = False
        Me.lblJIB3.StylePriority.UseBorderWidth = False
        Me.lblJIB3.StylePriority.UseFont = False
        Me.lblJIB3.StylePriority.UseTextAlignment = False
        Me.lblJIB3.Text = "8"
        Me.lblJIB3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB2
        '
        Me.lblJIB2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB2.BorderWidth = 1.0!
        Me.lblJIB2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB2.LocationFloat = New DevExpress.Utils.PointFloat(450.8194!, 33.0!)
        Me.lblJIB2.Name = "lblJIB2"
        Me.lblJIB2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB2.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB2.StylePriority.UseBorders = False
        Me.lblJIB2.StylePriority.UseBorderWidth = False
        Me.lblJIB2.StylePriority.UseFont = False
        Me.lblJIB2.StylePriority.UseTextAlignment = False
        Me.lblJIB2.Text = "8"
        Me.lblJIB2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel22
        '
        Me.XrLabel22.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.BrojRadnika")})
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(324.3056!, 111.236!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(178.9927!, 21.71522!)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "XrLabel22"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine3
        '
        Me.XrLine3.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(744.9998!, 27.86117!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(2.083313!, 234.2499!)
        '
        'XrLine2
        '
        Me.XrLine2.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 27.86117!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(2.083333!, 234.25!)
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.86108!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(746.9999!, 2.0!)
        '
        'lblBrutoY
        '
        Me.lblBrutoY.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblBrutoY.BorderWidth = 1.0!
        Me.lblBrutoY.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.BRUTOY", "{0:n2}")})
        Me.lblBrutoY.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblBrutoY.LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 156.3262!)
        Me.lblBrutoY.Name = "lblBrutoY"
        Me.lblBrutoY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBrutoY.SizeF = New System.Drawing.SizeF(175.3472!, 59.45845!)
        Me.lblBrutoY.StylePriority.UseBorders = False
        Me.lblBrutoY.StylePriority.UseBorderWidth = False
        Me.lblBrutoY.StylePriority.UseFont = False
        Me.lblBrutoY.StylePriority.UseTextAlignment = False
        Me.lblBrutoY.Text = "lblBrutoY"
        Me.lblBrutoY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel12.BorderWidth = 1.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(148.9585!, 138.9513!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(175.3473!, 17.37495!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseBorderWidth = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UsePadding = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "9) Plaće u stvarima i/ili uslugama"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBrutoX
        '
        Me.lblBrutoX.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblBrutoX.BorderWidth = 1.0!
        Me.lblBrutoX.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblBrutoX.LocationFloat = New DevExpress.Utils.PointFloat(1.999998!, 156.3262!)
        Me.lblBrutoX.Name = "lblBrutoX"
        Me.lblBrutoX.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBrutoX.SizeF = New System.Drawing.SizeF(146.9583!, 59.45845!)
        Me.lblBrutoX.StylePriority.UseBorders = False
        Me.lblBrutoX.StylePriority.UseBorderWidth = False
        Me.lblBrutoX.StylePriority.UseFont = False
        Me.lblBrutoX.StylePriority.UseTextAlignment = False
        Me.lblBrutoX.Text = "-"
        Me.lblBrutoX.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel10.BorderWidth = 1.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(1.999993!, 138.9513!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(146.9583!, 17.37495!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseBorderWidth = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UsePadding = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "8) Plaće u novcu"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel24.BorderWidth = 1.0!
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(538.8195!, 85.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseBorderWidth = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "0"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel23
        '
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel23.BorderWidth = 1.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(574.8195!, 85.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseBorderWidth = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "/"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblBrojZaposlenih
        '
        Me.lblBrojZaposlenih.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblBrojZaposlenih.BorderWidth = 1.0!
        Me.lblBrojZaposlenih.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblBrojZaposlenih.LocationFloat = New DevExpress.Utils.PointFloat(324.3056!, 93.86105!)
        Me.lblBrojZaposlenih.Name = "lblBrojZaposlenih"
        Me.lblBrojZaposlenih.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lblBrojZaposlenih.SizeF = New System.Drawing.SizeF(178.9929!, 17.37495!)
        Me.lblBrojZaposlenih.StylePriority.UseBorders = False
        Me.lblBrojZaposlenih.StylePriority.UseBorderWidth = False
        Me.lblBrojZaposlenih.StylePriority.UseFont = False
        Me.lblBrojZaposlenih.StylePriority.UsePadding = False
        Me.lblBrojZaposlenih.StylePriority.UseTextAlignment = False
        Me.lblBrojZaposlenih.Text = "7) Broj zaposlenih"
        Me.lblBrojZaposlenih.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblVrstaDjelatnosti
        '
        Me.lblVrstaDjelatnosti.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblVrstaDjelatnosti.BorderWidth = 1.0!
        Me.lblVrstaDjelatnosti.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblVrstaDjelatnosti.LocationFloat = New DevExpress.Utils.PointFloat(2.000014!, 111.236!)
        Me.lblVrstaDjelatnosti.Name = "lblVrstaDjelatnosti"
        Me.lblVrstaDjelatnosti.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVrstaDjelatnosti.SizeF = New System.Drawing.SizeF(322.3055!, 21.71525!)
        Me.lblVrstaDjelatnosti.StylePriority.UseBorders = False
        Me.lblVrstaDjelatnosti.StylePriority.UseBorderWidth = False
        Me.lblVrstaDjelatnosti.StylePriority.UseFont = False
        Me.lblVrstaDjelatnosti.StylePriority.UseTextAlignment = False
        Me.lblVrstaDjelatnosti.Text = "52698"
        Me.lblVrstaDjelatnosti.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel19.BorderWidth = 1.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(2.000014!, 93.86105!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(322.3055!, 17.37495!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseBorderWidth = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UsePadding = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "6) Vrsta djelatnosti (Šifra, naziv)"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel18.BorderWidth = 1.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(504.0!, 60.86111!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(240.8401!, 14.0!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseBorderWidth = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "5) Period (od/do) - (Dan/Mjesec/Godina)"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblOpcina
        '
        Me.lblOpcina.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblOpcina.BorderWidth = 1.0!
        Me.lblOpcina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOpcina.LocationFloat = New DevExpress.Utils.PointFloat(324.3056!, 60.86104!)
        Me.lblOpcina.Name = "lblOpcina"
        Me.lblOpcina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOpcina.SizeF = New System.Drawing.SizeF(178.9929!, 32.99997!)
        Me.lblOpcina.StylePriority.UseBorders = False
        Me.lblOpcina.StylePriority.UseBorderWidth = False
        Me.lblOpcina.StylePriority.UseFont = False
        Me.lblOpcina.StylePriority.UseTextAlignment = False
        Me.lblOpcina.Text = "Centar - Sarajevo"
        Me.lblOpcina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel16.BorderWidth = 1.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(237.3264!, 60.86108!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(86.97916!, 32.99995!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseBorderWidth = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UsePadding = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "4) Općina"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAdresa
        '
        Me.lblAdresa.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblAdresa.BorderWidth = 1.0!
        Me.lblAdresa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblAdresa.LocationFloat = New DevExpress.Utils.PointFloat(56.5972!, 60.86108!)
        Me.lblAdresa.Name = "lblAdresa"
        Me.lblAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAdresa.SizeF = New System.Drawing.SizeF(180.7292!, 32.99996!)
        Me.lblAdresa.StylePriority.UseBorders = False
        Me.lblAdresa.StylePriority.UseBorderWidth = False
        Me.lblAdresa.StylePriority.UseFont = False
        Me.lblAdresa.StylePriority.UseTextAlignment = False
        Me.lblAdresa.Text = "Ulica Primjer 1"
        Me.lblAdresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel14.BorderWidth = 1.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(2.000014!, 60.86111!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(54.59718!, 32.99995!)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseBorderWidth = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UsePadding = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "3) Adresa"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblJIB1
        '
        Me.lblJIB1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB1.BorderWidth = 1.0!
        Me.lblJIB1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB1.LocationFloat = New DevExpress.Utils.PointFloat(428.8194!, 33.0!)
        Me.lblJIB1.Name = "lblJIB1"
        Me.lblJIB1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB1.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB1.StylePriority.UseBorders = False
        Me.lblJIB1.StylePriority.UseBorderWidth = False
        Me.lblJIB1.StylePriority.UseFont = False
        Me.lblJIB1.StylePriority.UseTextAlignment = False
        Me.lblJIB1.Text = "8"
        Me.lblJIB1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDIO1
        '
        Me.lblDIO1.BorderWidth = 1.0!
        Me.lblDIO1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDIO1.LocationFloat = New DevExpress.Utils.PointFloat(2.000131!, 0.0!)
    End Sub

End Class
