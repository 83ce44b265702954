Partial Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'XrLabel346
        '
        Me.XrLabel346.StylePriority.UseBorders = False
        Me.XrLabel346.StylePriority.UseBorderWidth = False
        Me.XrLabel346.StylePriority.UseFont = False
        Me.XrLabel346.StylePriority.UseTextAlignment = False
        XrLabel346.Text = vbCrLf
        Me.XrLabel346.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel347
        '
        Me.XrLabel347.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel347.BorderWidth = 1.0!
        Me.XrLabel347.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel347.LocationFloat = New DevExpress.Utils.PointFloat(385.7291!, 944.0002!)
        Me.XrLabel347.Multiline = True
        Me.XrLabel347.Name = "XrLabel347"
        Me.XrLabel347.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel347.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel347.StylePriority.UseBorders = False
        Me.XrLabel347.StylePriority.UseBorderWidth = False
        Me.XrLabel347.StylePriority.UseFont = False
        Me.XrLabel347.StylePriority.UseTextAlignment = False
        XrLabel347.Text = "P"
        Me.XrLabel347.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel348
        '
        Me.XrLabel348.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel348.BorderWidth = 1.0!
        Me.XrLabel348.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel348.LocationFloat = New DevExpress.Utils.PointFloat(385.7291!, 1008.0!)
        Me.XrLabel348.Multiline = True
        Me.XrLabel348.Name = "XrLabel348"
        Me.XrLabel348.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel348.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel348.StylePriority.UseBorders = False
        Me.XrLabel348.StylePriority.UseBorderWidth = False
        Me.XrLabel348.StylePriority.UseFont = False
        Me.XrLabel348.StylePriority.UseTextAlignment = False
        XrLabel348.Text = vbCrLf
        Me.XrLabel348.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel349
        '
        Me.XrLabel349.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel349.BorderWidth = 1.0!
        Me.XrLabel349.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel349.LocationFloat = New DevExpress.Utils.PointFloat(385.7291!, 1024.0!)
        Me.XrLabel349.Multiline = True
        Me.XrLabel349.Name = "XrLabel349"
        Me.XrLabel349.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel349.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel349.StylePriority.UseBorders = False
        Me.XrLabel349.StylePriority.UseBorderWidth = False
        Me.XrLabel349.StylePriority.UseFont = False
        Me.XrLabel349.StylePriority.UseTextAlignment = False
        XrLabel349.Text = vbCrLf
        Me.XrLabel349.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel350
        '
        Me.XrLabel350.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel350.BorderWidth = 1.0!
        Me.XrLabel350.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel350.LocationFloat = New DevExpress.Utils.PointFloat(385.7291!, 1040.0!)
        Me.XrLabel350.Multiline = True
        Me.XrLabel350.Name = "XrLabel350"
        Me.XrLabel350.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel350.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel350.StylePriority.UseBorders = False
        Me.XrLabel350.StylePriority.UseBorderWidth = False
        Me.XrLabel350.StylePriority.UseFont = False
        Me.XrLabel350.StylePriority.UseTextAlignment = False
        XrLabel350.Text = vbCrLf
        Me.XrLabel350.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel351
        '
        Me.XrLabel351.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel351.BorderWidth = 1.0!
        Me.XrLabel351.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel351.LocationFloat = New DevExpress.Utils.PointFloat(385.7291!, 992.0002!)
        Me.XrLabel351.Multiline = True
        Me.XrLabel351.Name = "XrLabel351"
        Me.XrLabel351.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel351.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel351.StylePriority.UseBorders = False
        Me.XrLabel351.StylePriority.UseBorderWidth = False
        Me.XrLabel351.StylePriority.UseFont = False
        Me.XrLabel351.StylePriority.UseTextAlignment = False
        XrLabel351.Text = vbCrLf
        Me.XrLabel351.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel352
        '
        Me.XrLabel352.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel352.BorderWidth = 1.0!
        Me.XrLabel352.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel352.LocationFloat = New DevExpress.Utils.PointFloat(385.7291!, 976.0001!)
        Me.XrLabel352.Multiline = True
        Me.XrLabel352.Name = "XrLabel352"
        Me.XrLabel352.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel352.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel352.StylePriority.UseBorders = False
        Me.XrLabel352.StylePriority.UseBorderWidth = False
        Me.XrLabel352.StylePriority.UseFont = False
        Me.XrLabel352.StylePriority.UseTextAlignment = False
        XrLabel352.Text = vbCrLf
        Me.XrLabel352.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel353
        '
        Me.XrLabel353.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel353.BorderWidth = 1.0!
        Me.XrLabel353.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel353.LocationFloat = New DevExpress.Utils.PointFloat(367.7291!, 976.0003!)
        Me.XrLabel353.Multiline = True
        Me.XrLabel353.Name = "XrLabel353"
        Me.XrLabel353.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel353.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel353.StylePriority.UseBorders = False
        Me.XrLabel353.StylePriority.UseBorderWidth = False
        Me.XrLabel353.StylePriority.UseFont = False
        Me.XrLabel353.StylePriority.UseTextAlignment = False
        XrLabel353.Text = vbCrLf
        Me.XrLabel353.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel354
        '
        Me.XrLabel354.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel354.BorderWidth = 1.0!
        Me.XrLabel354.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel354.LocationFloat = New DevExpress.Utils.PointFloat(367.7291!, 992.0002!)
        Me.XrLabel354.Multiline = True
        Me.XrLabel354.Name = "XrLabel354"
        Me.XrLabel354.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel354.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel354.StylePriority.UseBorders = False
        Me.XrLabel354.StylePriority.UseBorderWidth = False
        Me.XrLabel354.StylePriority.UseFont = False
        Me.XrLabel354.StylePriority.UseTextAlignment = False
        XrLabel354.Text = vbCrLf
        Me.XrLabel354.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel355
        '
        Me.XrLabel355.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel355.BorderWidth = 1.0!
        Me.XrLabel355.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel355.LocationFloat = New DevExpress.Utils.PointFloat(367.7291!, 1040.0!)
        Me.XrLabel355.Multiline = True
        Me.XrLabel355.Name = "XrLabel355"
        Me.XrLabel355.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel355.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel355.StylePriority.UseBorders = False
        Me.XrLabel355.StylePriority.UseBorderWidth = False
        Me.XrLabel355.StylePriority.UseFont = False
        Me.XrLabel355.StylePriority.UseTextAlignment = False
        XrLabel355.Text = vbCrLf
        Me.XrLabel355.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel356
        '
        Me.XrLabel356.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel356.BorderWidth = 1.0!
        Me.XrLabel356.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel356.LocationFloat = New DevExpress.Utils.PointFloat(367.7291!, 1024.0!)
        Me.XrLabel356.Multiline = True
        Me.XrLabel356.Name = "XrLabel356"
        Me.XrLabel356.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel356.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel356.StylePriority.UseBorders = False
        Me.XrLabel356.StylePriority.UseBorderWidth = False
        Me.XrLabel356.StylePriority.UseFont = False
        Me.XrLabel356.StylePriority.UseTextAlignment = False
        XrLabel356.Text = vbCrLf
        Me.XrLabel356.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel357
        '
        Me.XrLabel357.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel357.BorderWidth = 1.0!
        Me.XrLabel357.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel357.LocationFloat = New DevExpress.Utils.PointFloat(367.7291!, 1008.0!)
        Me.XrLabel357.Multiline = True
        Me.XrLabel357.Name = "XrLabel357"
        Me.XrLabel357.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel357.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel357.StylePriority.UseBorders = False
        Me.XrLabel357.StylePriority.UseBorderWidth = False
        Me.XrLabel357.StylePriority.UseFont = False
        Me.XrLabel357.StylePriority.UseTextAlignment = False
        XrLabel357.Text = vbCrLf
        Me.XrLabel357.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel358
        '
        Me.XrLabel358.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel358.BorderWidth = 1.0!
        Me.XrLabel358.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel358.LocationFloat = New DevExpress.Utils.PointFloat(367.7291!, 944.0002!)
        Me.XrLabel358.Multiline = True
        Me.XrLabel358.Name = "XrLabel358"
        Me.XrLabel358.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel358.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel358.StylePriority.UseBorders = False
        Me.XrLabel358.StylePriority.UseBorderWidth = False
        Me.XrLabel358.StylePriority.UseFont = False
        Me.XrLabel358.StylePriority.UseTextAlignment = False
        XrLabel358.Text = "O"
        Me.XrLabel358.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel359
        '
        Me.XrLabel359.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel359.BorderWidth = 1.0!
        Me.XrLabel359.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel359.LocationFloat = New DevExpress.Utils.PointFloat(367.7291!, 960.0002!)
        Me.XrLabel359.Multiline = True
        Me.XrLabel359.Name = "XrLabel359"
        Me.XrLabel359.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel359.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel359.StylePriority.UseBorders = False
        Me.XrLabel359.StylePriority.UseBorderWidth = False
        Me.XrLabel359.StylePriority.UseFont = False
        Me.XrLabel359.StylePriority.UseTextAlignment = False
        XrLabel359.Text = vbCrLf
        Me.XrLabel359.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel360
        '
        Me.XrLabel360.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel360.BorderWidth = 1.0!
        Me.XrLabel360.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel360.LocationFloat = New DevExpress.Utils.PointFloat(367.7291!, 1056.0!)
        Me.XrLabel360.Multiline = True
        Me.XrLabel360.Name = "XrLabel360"
        Me.XrLabel360.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel360.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel360.StylePriority.UseBorders = False
        Me.XrLabel360.StylePriority.UseBorderWidth = False
        Me.XrLabel360.StylePriority.UseFont = False
        Me.XrLabel360.StylePriority.UseTextAlignment = False
        XrLabel360.Text = vbCrLf
        Me.XrLabel360.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel361
        '
        Me.XrLabel361.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel361.BorderWidth = 1.0!
        Me.XrLabel361.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel361.LocationFloat = New DevExpress.Utils.PointFloat(385.7291!, 1056.0!)
        Me.XrLabel361.Multiline = True
        Me.XrLabel361.Name = "XrLabel361"
        Me.XrLabel361.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel361.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel361.StylePriority.UseBorders = False
        Me.XrLabel361.StylePriority.UseBorderWidth = False
        Me.XrLabel361.StylePriority.UseFont = False
        Me.XrLabel361.StylePriority.UseTextAlignment = False
        XrLabel361.Text = vbCrLf
        Me.XrLabel361.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel362
        '
        Me.XrLabel362.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel362.BorderWidth = 1.0!
        Me.XrLabel362.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel362.LocationFloat = New DevExpress.Utils.PointFloat(403.7291!, 1056.0!)
        Me.XrLabel362.Multiline = True
        Me.XrLabel362.Name = "XrLabel362"
        Me.XrLabel362.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel362.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel362.StylePriority.UseBorders = False
        Me.XrLabel362.StylePriority.UseBorderWidth = False
        Me.XrLabel362.StylePriority.UseFont = False
        Me.XrLabel362.StylePriority.UseTextAlignment = False
        XrLabel362.Text = vbCrLf
        Me.XrLabel362.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel363
        '
        Me.XrLabel363.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel363.CanGrow = False
        Me.XrLabel363.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel363.LocationFloat = New DevExpress.Utils.PointFloat(421.7291!, 1056.0!)
        Me.XrLabel363.Name = "XrLabel363"
        Me.XrLabel363.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel363.SizeF = New System.Drawing.SizeF(128.5627!, 14.0!)
        Me.XrLabel363.StylePriority.UseBorders = False
        Me.XrLabel363.StylePriority.UseFont = False
        Me.XrLabel363.StylePriority.UseTextAlignment = False
        XrLabel363.Text = "Istrošenost i tlak guma"
        Me.XrLabel363.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel328
        '
        Me.XrLabel328.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel328.CanGrow = False
        Me.XrLabel328.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel328.LocationFloat = New DevExpress.Utils.PointFloat(243.812!, 1056.0!)
        Me.XrLabel328.Name = "XrLabel328"
        Me.XrLabel328.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel328.SizeF = New System.Drawing.SizeF(115.5!, 14.0!)
        Me.XrLabel328.StylePriority.UseBorders = False
        Me.XrLabel328.StylePriority.UseFont = False
        Me.XrLabel328.StylePriority.UseTextAlignment = False
        XrLabel328.Text = "Svjetla registarske tablice"
        Me.XrLabel328.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel329
        '
        Me.XrLabel329.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel329.BorderWidth = 1.0!
        Me.XrLabel329.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel329.LocationFloat = New DevExpress.Utils.PointFloat(225.8121!, 1056.0!)
        Me.XrLabel329.Multiline = True
        Me.XrLabel329.Name = "XrLabel329"
        Me.XrLabel329.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel329.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel329.StylePriority.UseBorders = False
        Me.XrLabel329.StylePriority.UseBorderWidth = False
        Me.XrLabel329.StylePriority.UseFont = False
        Me.XrLabel329.StylePriority.UseTextAlignment = False
        XrLabel329.Text = vbCrLf
        Me.XrLabel329.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel330
        '
        Me.XrLabel330.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel330.BorderWidth = 1.0!
        Me.XrLabel330.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel330.LocationFloat = New DevExpress.Utils.PointFloat(207.812!, 1056.0!)
        Me.XrLabel330.Multiline = True
        Me.XrLabel330.Name = "XrLabel330"
        Me.XrLabel330.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel330.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel330.StylePriority.UseBorders = False
        Me.XrLabel330.StylePriority.UseBorderWidth = False
        Me.XrLabel330.StylePriority.UseFont = False
        Me.XrLabel330.StylePriority.UseTextAlignment = False
        XrLabel330.Text = vbCrLf
        Me.XrLabel330.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel331
        '
        Me.XrLabel331.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel331.BorderWidth = 1.0!
        Me.XrLabel331.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel331.LocationFloat = New DevExpress.Utils.PointFloat(189.812!, 1056.0!)
        Me.XrLabel331.Multiline = True
        Me.XrLabel331.Name = "XrLabel331"
        Me.XrLabel331.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel331.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel331.StylePriority.UseBorders = False
        Me.XrLabel331.StylePriority.UseBorderWidth = False
        Me.XrLabel331.StylePriority.UseFont = False
        Me.XrLabel331.StylePriority.UseTextAlignment = False
        XrLabel331.Text = vbCrLf
        Me.XrLabel331.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel300
        '
        Me.XrLabel300.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel300.BorderWidth = 1.0!
        Me.XrLabel300.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel300.LocationFloat = New DevExpress.Utils.PointFloat(189.812!, 960.0002!)
        Me.XrLabel300.Multiline = True
        Me.XrLabel300.Name = "XrLabel300"
        Me.XrLabel300.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel300.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel300.StylePriority.UseBorders = False
        Me.XrLabel300.StylePriority.UseBorderWidth = False
        Me.XrLabel300.StylePriority.UseFont = False
        Me.XrLabel300.StylePriority.UseTextAlignment = False
        XrLabel300.Text = vbCrLf
        Me.XrLabel300.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel301
        '
        Me.XrLabel301.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel301.BorderWidth = 1.0!
        Me.XrLabel301.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel301.LocationFloat = New DevExpress.Utils.PointFloat(189.812!, 944.0002!)
        Me.XrLabel301.Multiline = True
        Me.XrLabel301.Name = "XrLabel301"
        Me.XrLabel301.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel301.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel301.StylePriority.UseBorders = False
        Me.XrLabel301.StylePriority.UseBorderWidth = False
        Me.XrLabel301.StylePriority.UseFont = False
        Me.XrLabel301.StylePriority.UseTextAlignment = False
        XrLabel301.Text = "O"
        Me.XrLabel301.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel302
        '
        Me.XrLabel302.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel302.BorderWidth = 1.0!
        Me.XrLabel302.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel302.LocationFloat = New DevExpress.Utils.PointFloat(189.812!, 1008.0!)
        Me.XrLabel302.Multiline = True
        Me.XrLabel302.Name = "XrLabel302"
        Me.XrLabel302.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel302.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel302.StylePriority.UseBorders = False
        Me.XrLabel302.StylePriority.UseBorderWidth = False
        Me.XrLabel302.StylePriority.UseFont = False
        Me.XrLabel302.StylePriority.UseTextAlignment = False
        XrLabel302.Text = vbCrLf
        Me.XrLabel302.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel303
        '
        Me.XrLabel303.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel303.BorderWidth = 1.0!
        Me.XrLabel303.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel303.LocationFloat = New DevExpress.Utils.PointFloat(189.812!, 1024.0!)
        Me.XrLabel303.Multiline = True
        Me.XrLabel303.Name = "XrLabel303"
        Me.XrLabel303.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel303.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel303.StylePriority.UseBorders = False
        Me.XrLabel303.StylePriority.UseBorderWidth = False
        Me.XrLabel303.StylePriority.UseFont = False
        Me.XrLabel303.StylePriority.UseTextAlignment = False
        XrLabel303.Text = vbCrLf
        Me.XrLabel303.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel304
        '
        Me.XrLabel304.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel304.BorderWidth = 1.0!
        Me.XrLabel304.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel304.LocationFloat = New DevExpress.Utils.PointFloat(189.812!, 1040.0!)
        Me.XrLabel304.Multiline = True
        Me.XrLabel304.Name = "XrLabel304"
        Me.XrLabel304.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel304.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel304.StylePriority.UseBorders = False
        Me.XrLabel304.StylePriority.UseBorderWidth = False
        Me.XrLabel304.StylePriority.UseFont = False
        Me.XrLabel304.StylePriority.UseTextAlignment = False
        XrLabel304.Text = vbCrLf
        Me.XrLabel304.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel305
        '
        Me.XrLabel305.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel305.BorderWidth = 1.0!
        Me.XrLabel305.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel305.LocationFloat = New DevExpress.Utils.PointFloat(189.812!, 992.0002!)
        Me.XrLabel305.Multiline = True
        Me.XrLabel305.Name = "XrLabel305"
        Me.XrLabel305.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel305.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel305.StylePriority.UseBorders = False
        Me.XrLabel305.StylePriority.UseBorderWidth = False
        Me.XrLabel305.StylePriority.UseFont = False
        Me.XrLabel305.StylePriority.UseTextAlignment = False
        XrLabel305.Text = vbCrLf
        Me.XrLabel305.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel306
        '
        Me.XrLabel306.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel306.BorderWidth = 1.0!
        Me.XrLabel306.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel306.LocationFloat = New DevExpress.Utils.PointFloat(189.812!, 976.0002!)
        Me.XrLabel306.Multiline = True
        Me.XrLabel306.Name = "XrLabel306"
        Me.XrLabel306.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel306.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel306.StylePriority.UseBorders = False
        Me.XrLabel306.StylePriority.UseBorderWidth = False
        Me.XrLabel306.StylePriority.UseFont = False
        Me.XrLabel306.StylePriority.UseTextAlignment = False
        XrLabel306.Text = vbCrLf
        Me.XrLabel306.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel307
        '
        Me.XrLabel307.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel307.BorderWidth = 1.0!
        Me.XrLabel307.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel307.LocationFloat = New DevExpress.Utils.PointFloat(207.812!, 976.0001!)
        Me.XrLabel307.Multiline = True
        Me.XrLabel307.Name = "XrLabel307"
        Me.XrLabel307.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel307.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel307.StylePriority.UseBorders = False
        Me.XrLabel307.StylePriority.UseBorderWidth = False
        Me.XrLabel307.StylePriority.UseFont = False
        Me.XrLabel307.StylePriority.UseTextAlignment = False
        XrLabel307.Text = vbCrLf
        Me.XrLabel307.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel308
        '
        Me.XrLabel308.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel308.BorderWidth = 1.0!
        Me.XrLabel308.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel308.LocationFloat = New DevExpress.Utils.PointFloat(207.812!, 992.0002!)
        Me.XrLabel308.Multiline = True
        Me.XrLabel308.Name = "XrLabel308"
        Me.XrLabel308.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel308.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel308.StylePriority.UseBorders = False
        Me.XrLabel308.StylePriority.UseBorderWidth = False
        Me.XrLabel308.StylePriority.UseFont = False
        Me.XrLabel308.StylePriority.UseTextAlignment = False
        XrLabel308.Text = vbCrLf
        Me.XrLabel308.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel309
        '
        Me.XrLabel309.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel309.BorderWidth = 1.0!
        Me.XrLabel309.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel309.LocationFloat = New DevExpress.Utils.PointFloat(207.812!, 1040.0!)
        Me.XrLabel309.Multiline = True
        Me.XrLabel309.Name = "XrLabel309"
        Me.XrLabel309.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel309.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel309.StylePriority.UseBorders = False
        Me.XrLabel309.StylePriority.UseBorderWidth = False
        Me.XrLabel309.StylePriority.UseFont = False
        Me.XrLabel309.StylePriority.UseTextAlignment = False
        XrLabel309.Text = vbCrLf
        Me.XrLabel309.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel310
        '
        Me.XrLabel310.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel310.BorderWidth = 1.0!
        Me.XrLabel310.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel310.LocationFloat = New DevExpress.Utils.PointFloat(207.812!, 1024.0!)
        Me.XrLabel310.Multiline = True
        Me.XrLabel310.Name = "XrLabel310"
        Me.XrLabel310.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel310.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel310.StylePriority.UseBorders = False
        Me.XrLabel310.StylePriority.UseBorderWidth = False
        Me.XrLabel310.StylePriority.UseFont = False
        Me.XrLabel310.StylePriority.UseTextAlignment = False
        XrLabel310.Text = vbCrLf
        Me.XrLabel310.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel311
        '
        Me.XrLabel311.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel311.BorderWidth = 1.0!
        Me.XrLabel311.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel311.LocationFloat = New DevExpress.Utils.PointFloat(207.812!, 1008.0!)
        Me.XrLabel311.Multiline = True
        Me.XrLabel311.Name = "XrLabel311"
        Me.XrLabel311.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel311.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel311.StylePriority.UseBorders = False
        Me.XrLabel311.StylePriority.UseBorderWidth = False
        Me.XrLabel311.StylePriority.UseFont = False
        Me.XrLabel311.StylePriority.UseTextAlignment = False
        XrLabel311.Text = vbCrLf
        Me.XrLabel311.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel312
        '
        Me.XrLabel312.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel312.BorderWidth = 1.0!
        Me.XrLabel312.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel312.LocationFloat = New DevExpress.Utils.PointFloat(207.812!, 944.0002!)
        Me.XrLabel312.Multiline = True
        Me.XrLabel312.Name = "XrLabel312"
        Me.XrLabel312.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel312.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel312.StylePriority.UseBorders = False
        Me.XrLabel312.StylePriority.UseBorderWidth = False
        Me.XrLabel312.StylePriority.UseFont = False
        Me.XrLabel312.StylePriority.UseTextAlignment = False
        XrLabel312.Text = "P"
        Me.XrLabel312.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel313
        '
        Me.XrLabel313.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel313.BorderWidth = 1.0!
        Me.XrLabel313.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel313.LocationFloat = New DevExpress.Utils.PointFloat(207.812!, 960.0002!)
        Me.XrLabel313.Multiline = True
        Me.XrLabel313.Name = "XrLabel313"
        Me.XrLabel313.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel313.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel313.StylePriority.UseBorders = False
        Me.XrLabel313.StylePriority.UseBorderWidth = False
        Me.XrLabel313.StylePriority.UseFont = False
        Me.XrLabel313.StylePriority.UseTextAlignment = False
        XrLabel313.Text = vbCrLf
        Me.XrLabel313.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel314
        '
        Me.XrLabel314.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel314.BorderWidth = 1.0!
        Me.XrLabel314.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel314.LocationFloat = New DevExpress.Utils.PointFloat(225.8121!, 960.0002!)
        Me.XrLabel314.Multiline = True
        Me.XrLabel314.Name = "XrLabel314"
        Me.XrLabel314.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel314.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel314.StylePriority.UseBorders = False
        Me.XrLabel314.StylePriority.UseBorderWidth = False
        Me.XrLabel314.StylePriority.UseFont = False
        Me.XrLabel314.StylePriority.UseTextAlignment = False
        XrLabel314.Text = vbCrLf
        Me.XrLabel314.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel315
        '
        Me.XrLabel315.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel315.BorderWidth = 1.0!
        Me.XrLabel315.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel315.LocationFloat = New DevExpress.Utils.PointFloat(225.8121!, 944.0002!)
        Me.XrLabel315.Multiline = True
        Me.XrLabel315.Name = "XrLabel315"
        Me.XrLabel315.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel315.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel315.StylePriority.UseBorders = False
        Me.XrLabel315.StylePriority.UseBorderWidth = False
        Me.XrLabel315.StylePriority.UseFont = False
        Me.XrLabel315.StylePriority.UseTextAlignment = False
        XrLabel315.Text = "S"
        Me.XrLabel315.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel316
        '
        Me.XrLabel316.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel316.BorderWidth = 1.0!
        Me.XrLabel316.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel316.LocationFloat = New DevExpress.Utils.PointFloat(225.8121!, 1008.0!)
        Me.XrLabel316.Multiline = True
        Me.XrLabel316.Name = "XrLabel316"
        Me.XrLabel316.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel316.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel316.StylePriority.UseBorders = False
        Me.XrLabel316.StylePriority.UseBorderWidth = False
        Me.XrLabel316.StylePriority.UseFont = False
        Me.XrLabel316.StylePriority.UseTextAlignment = False
        XrLabel316.Text = vbCrLf
        Me.XrLabel316.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel317
        '
        Me.XrLabel317.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel317.BorderWidth = 1.0!
        Me.XrLabel317.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel317.LocationFloat = New DevExpress.Utils.PointFloat(225.8121!, 1024.0!)
        Me.XrLabel317.Multiline = True
        Me.XrLabel317.Name = "XrLabel317"
        Me.XrLabel317.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel317.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel317.StylePriority.UseBorders = False
        Me.XrLabel317.StylePriority.UseBorderWidth = False
        Me.XrLabel317.StylePriority.UseFont = False
        Me.XrLabel317.StylePriority.UseTextAlignment = False
        XrLabel317.Text = vbCrLf
        Me.XrLabel317.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel318
        '
        Me.XrLabel318.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel318.BorderWidth = 1.0!
        Me.XrLabel318.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel318.LocationFloat = New DevExpress.Utils.PointFloat(225.8121!, 1040.0!)
        Me.XrLabel318.Multiline = True
        Me.XrLabel318.Name = "XrLabel318"
        Me.XrLabel318.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    End Sub

End Class
