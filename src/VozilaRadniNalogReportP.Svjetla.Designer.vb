Partial Class VozilaRadniNalogReportP
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'XrLabel318
        '
        Me.XrLabel318.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel318.StylePriority.UseBorders = False
        Me.XrLabel318.StylePriority.UseBorderWidth = False
        Me.XrLabel318.StylePriority.UseFont = False
        Me.XrLabel318.StylePriority.UseTextAlignment = False
        Me.XrLabel318.Text = vbCrLf
        Me.XrLabel318.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel319
        '
        Me.XrLabel319.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel319.BorderWidth = 1.0!
        Me.XrLabel319.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel319.LocationFloat = New DevExpress.Utils.PointFloat(225.8121!, 992.0002!)
        Me.XrLabel319.Multiline = True
        Me.XrLabel319.Name = "XrLabel319"
        Me.XrLabel319.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel319.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel319.StylePriority.UseBorders = False
        Me.XrLabel319.StylePriority.UseBorderWidth = False
        Me.XrLabel319.StylePriority.UseFont = False
        Me.XrLabel319.StylePriority.UseTextAlignment = False
        Me.XrLabel319.Text = vbCrLf
        Me.XrLabel319.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel320
        '
        Me.XrLabel320.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel320.BorderWidth = 1.0!
        Me.XrLabel320.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel320.LocationFloat = New DevExpress.Utils.PointFloat(225.8121!, 976.0001!)
        Me.XrLabel320.Multiline = True
        Me.XrLabel320.Name = "XrLabel320"
        Me.XrLabel320.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel320.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel320.StylePriority.UseBorders = False
        Me.XrLabel320.StylePriority.UseBorderWidth = False
        Me.XrLabel320.StylePriority.UseFont = False
        Me.XrLabel320.StylePriority.UseTextAlignment = False
        Me.XrLabel320.Text = vbCrLf
        Me.XrLabel320.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel321
        '
        Me.XrLabel321.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel321.CanGrow = False
        Me.XrLabel321.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel321.LocationFloat = New DevExpress.Utils.PointFloat(243.812!, 944.0002!)
        Me.XrLabel321.Name = "XrLabel321"
        Me.XrLabel321.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel321.SizeF = New System.Drawing.SizeF(115.5!, 14.0!)
        Me.XrLabel321.StylePriority.UseBorders = False
        Me.XrLabel321.StylePriority.UseFont = False
        Me.XrLabel321.StylePriority.UseTextAlignment = False
        Me.XrLabel321.Text = "ZADNJA SVJETLA"
        Me.XrLabel321.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel322
        '
        Me.XrLabel322.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel322.CanGrow = False
        Me.XrLabel322.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel322.LocationFloat = New DevExpress.Utils.PointFloat(243.812!, 960.0002!)
        Me.XrLabel322.Name = "XrLabel322"
        Me.XrLabel322.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel322.SizeF = New System.Drawing.SizeF(115.5!, 14.00006!)
        Me.XrLabel322.StylePriority.UseBorders = False
        Me.XrLabel322.StylePriority.UseFont = False
        Me.XrLabel322.StylePriority.UseTextAlignment = False
        Me.XrLabel322.Text = "Pozicijska svjetla"
        Me.XrLabel322.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel323
        '
        Me.XrLabel323.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel323.CanGrow = False
        Me.XrLabel323.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel323.LocationFloat = New DevExpress.Utils.PointFloat(243.812!, 976.0001!)
        Me.XrLabel323.Name = "XrLabel323"
        Me.XrLabel323.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel323.SizeF = New System.Drawing.SizeF(115.5!, 14.0!)
        Me.XrLabel323.StylePriority.UseBorders = False
        Me.XrLabel323.StylePriority.UseFont = False
        Me.XrLabel323.StylePriority.UseTextAlignment = False
        Me.XrLabel323.Text = "Svjetlo za kočnice"
        Me.XrLabel323.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel324
        '
        Me.XrLabel324.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel324.CanGrow = False
        Me.XrLabel324.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel324.LocationFloat = New DevExpress.Utils.PointFloat(243.812!, 992.0002!)
        Me.XrLabel324.Name = "XrLabel324"
        Me.XrLabel324.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel324.SizeF = New System.Drawing.SizeF(115.5!, 14.00006!)
        Me.XrLabel324.StylePriority.UseBorders = False
        Me.XrLabel324.StylePriority.UseFont = False
        Me.XrLabel324.StylePriority.UseTextAlignment = False
        Me.XrLabel324.Text = "Zadnje maglenke"
        Me.XrLabel324.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel325
        '
        Me.XrLabel325.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel325.CanGrow = False
        Me.XrLabel325.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel325.LocationFloat = New DevExpress.Utils.PointFloat(243.812!, 1008.0!)
        Me.XrLabel325.Name = "XrLabel325"
        Me.XrLabel325.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel325.SizeF = New System.Drawing.SizeF(115.5!, 14.0!)
        Me.XrLabel325.StylePriority.UseBorders = False
        Me.XrLabel325.StylePriority.UseFont = False
        Me.XrLabel325.StylePriority.UseTextAlignment = False
        Me.XrLabel325.Text = "Svjetla za vožnju unazad"
        Me.XrLabel325.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel326
        '
        Me.XrLabel326.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel326.CanGrow = False
        Me.XrLabel326.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel326.LocationFloat = New DevExpress.Utils.PointFloat(243.812!, 1024.0!)
        Me.XrLabel326.Name = "XrLabel326"
        Me.XrLabel326.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel326.SizeF = New System.Drawing.SizeF(115.5!, 14.0!)
        Me.XrLabel326.StylePriority.UseBorders = False
        Me.XrLabel326.StylePriority.UseFont = False
        Me.XrLabel326.StylePriority.UseTextAlignment = False
        Me.XrLabel326.Text = "Pokazivači pravca"
        Me.XrLabel326.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel327
        '
        Me.XrLabel327.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel327.CanGrow = False
        Me.XrLabel327.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel327.LocationFloat = New DevExpress.Utils.PointFloat(243.812!, 1040.0!)
        Me.XrLabel327.Name = "XrLabel327"
        Me.XrLabel327.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel327.SizeF = New System.Drawing.SizeF(115.5!, 14.00012!)
        Me.XrLabel327.StylePriority.UseBorders = False
        Me.XrLabel327.StylePriority.UseFont = False
        Me.XrLabel327.StylePriority.UseTextAlignment = False
        Me.XrLabel327.Text = "Sva četiri pokazivača pravca"
        Me.XrLabel327.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel299
        '
        Me.XrLabel299.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel299.CanGrow = False
        Me.XrLabel299.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel299.LocationFloat = New DevExpress.Utils.PointFloat(57.99991!, 1035.0!)
        Me.XrLabel299.Name = "XrLabel299"
        Me.XrLabel299.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel299.SizeF = New System.Drawing.SizeF(128.0!, 14.00006!)
        Me.XrLabel299.StylePriority.UseBorders = False
        Me.XrLabel299.StylePriority.UseFont = False
        Me.XrLabel299.StylePriority.UseTextAlignment = False
        Me.XrLabel299.Text = "Prednje maglenke"
        Me.XrLabel299.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel298
        '
        Me.XrLabel298.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel298.CanGrow = False
        Me.XrLabel298.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel298.LocationFloat = New DevExpress.Utils.PointFloat(57.99991!, 1019.0!)
        Me.XrLabel298.Name = "XrLabel298"
        Me.XrLabel298.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel298.SizeF = New System.Drawing.SizeF(128.0!, 14.00006!)
        Me.XrLabel298.StylePriority.UseBorders = False
        Me.XrLabel298.StylePriority.UseFont = False
        Me.XrLabel298.StylePriority.UseTextAlignment = False
        Me.XrLabel298.Text = "Sva četiri pokazivača pravca"
        Me.XrLabel298.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel297
        '
        Me.XrLabel297.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel297.CanGrow = False
        Me.XrLabel297.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel297.LocationFloat = New DevExpress.Utils.PointFloat(57.99993!, 1003.0!)
        Me.XrLabel297.Name = "XrLabel297"
        Me.XrLabel297.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel297.SizeF = New System.Drawing.SizeF(128.0!, 14.00006!)
        Me.XrLabel297.StylePriority.UseBorders = False
        Me.XrLabel297.StylePriority.UseFont = False
        Me.XrLabel297.StylePriority.UseTextAlignment = False
        Me.XrLabel297.Text = "Pokazivači pravca"
        Me.XrLabel297.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel296
        '
        Me.XrLabel296.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel296.CanGrow = False
        Me.XrLabel296.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel296.LocationFloat = New DevExpress.Utils.PointFloat(57.99991!, 987.0004!)
        Me.XrLabel296.Name = "XrLabel296"
        Me.XrLabel296.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel296.SizeF = New System.Drawing.SizeF(128.0!, 14.00006!)
        Me.XrLabel296.StylePriority.UseBorders = False
        Me.XrLabel296.StylePriority.UseFont = False
        Me.XrLabel296.StylePriority.UseTextAlignment = False
        Me.XrLabel296.Text = "Duga svjetla"
        Me.XrLabel296.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel295
        '
        Me.XrLabel295.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel295.CanGrow = False
        Me.XrLabel295.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel295.LocationFloat = New DevExpress.Utils.PointFloat(57.99991!, 971.0003!)
        Me.XrLabel295.Name = "XrLabel295"
        Me.XrLabel295.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel295.SizeF = New System.Drawing.SizeF(128.0!, 14.00006!)
        Me.XrLabel295.StylePriority.UseBorders = False
        Me.XrLabel295.StylePriority.UseFont = False
        Me.XrLabel295.StylePriority.UseTextAlignment = False
        Me.XrLabel295.Text = "Kratka svjetla"
        Me.XrLabel295.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel294
        '
        Me.XrLabel294.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel294.CanGrow = False
        Me.XrLabel294.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel294.LocationFloat = New DevExpress.Utils.PointFloat(57.99991!, 955.0004!)
        Me.XrLabel294.Name = "XrLabel294"
        Me.XrLabel294.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel294.SizeF = New System.Drawing.SizeF(128.0!, 14.00006!)
        Me.XrLabel294.StylePriority.UseBorders = False
        Me.XrLabel294.StylePriority.UseFont = False
        Me.XrLabel294.StylePriority.UseTextAlignment = False
        Me.XrLabel294.Text = "Pozicijska svjetla"
        Me.XrLabel294.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel293
        '
        Me.XrLabel293.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel293.CanGrow = False
        Me.XrLabel293.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel293.LocationFloat = New DevExpress.Utils.PointFloat(57.99991!, 939.0004!)
        Me.XrLabel293.Name = "XrLabel293"
        Me.XrLabel293.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel293.SizeF = New System.Drawing.SizeF(128.0!, 14.00006!)
        Me.XrLabel293.StylePriority.UseBorders = False
        Me.XrLabel293.StylePriority.UseFont = False
        Me.XrLabel293.StylePriority.UseTextAlignment = False
        Me.XrLabel293.Text = "PREDNJA SVJETLA"
        Me.XrLabel293.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel292
        '
        Me.XrLabel292.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel292.CanGrow = False
        Me.XrLabel292.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel292.LocationFloat = New DevExpress.Utils.PointFloat(57.99993!, 923.0004!)
        Me.XrLabel292.Name = "XrLabel292"
        Me.XrLabel292.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel292.SizeF = New System.Drawing.SizeF(128.0!, 14.00006!)
        Me.XrLabel292.StylePriority.UseBorders = False
        Me.XrLabel292.StylePriority.UseFont = False
        Me.XrLabel292.StylePriority.UseTextAlignment = False
        Me.XrLabel292.Text = "Mlaznica za pranje zad. stakla"
        Me.XrLabel292.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel291
        '
        Me.XrLabel291.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel291.CanGrow = False
        Me.XrLabel291.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel291.LocationFloat = New DevExpress.Utils.PointFloat(57.99993!, 907.0003!)
        Me.XrLabel291.Name = "XrLabel291"
        Me.XrLabel291.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel291.SizeF = New System.Drawing.SizeF(128.0!, 14.00006!)
        Me.XrLabel291.StylePriority.UseBorders = False
        Me.XrLabel291.StylePriority.UseFont = False
        Me.XrLabel291.StylePriority.UseTextAlignment = False
        Me.XrLabel291.Text = "Mlaznica za pranje vjet. stakla"
        Me.XrLabel291.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel290
        '
        Me.XrLabel290.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel290.CanGrow = False
        Me.XrLabel290.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel290.LocationFloat = New DevExpress.Utils.PointFloat(57.99991!, 891.0003!)
        Me.XrLabel290.Name = "XrLabel290"
        Me.XrLabel290.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel290.SizeF = New System.Drawing.SizeF(128.0!, 14.00006!)
        Me.XrLabel290.StylePriority.UseBorders = False
        Me.XrLabel290.StylePriority.UseFont = False
        Me.XrLabel290.StylePriority.UseTextAlignment = False
        Me.XrLabel290.Text = "Sirena"
        Me.XrLabel290.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel279
        '
        Me.XrLabel279.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel279.BorderWidth = 1.0!
        Me.XrLabel279.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel279.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 971.0002!)
        Me.XrLabel279.Multiline = True
        Me.XrLabel279.Name = "XrLabel279"
        Me.XrLabel279.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel279.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel279.StylePriority.UseBorders = False
        Me.XrLabel279.StylePriority.UseBorderWidth = False
        Me.XrLabel279.StylePriority.UseFont = False
        Me.XrLabel279.StylePriority.UseTextAlignment = False
        Me.XrLabel279.Text = vbCrLf
        Me.XrLabel279.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel280
        '
        Me.XrLabel280.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel280.BorderWidth = 1.0!
        Me.XrLabel280.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel280.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 987.0004!)
        Me.XrLabel280.Multiline = True
        Me.XrLabel280.Name = "XrLabel280"
        Me.XrLabel280.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel280.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel280.StylePriority.UseBorders = False
        Me.XrLabel280.StylePriority.UseBorderWidth = False
        Me.XrLabel280.StylePriority.UseFont = False
        Me.XrLabel280.StylePriority.UseTextAlignment = False
        Me.XrLabel280.Text = vbCrLf
        Me.XrLabel280.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel281
        '
        Me.XrLabel281.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel281.BorderWidth = 1.0!
        Me.XrLabel281.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel281.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 1035.0!)
        Me.XrLabel281.Multiline = True
        Me.XrLabel281.Name = "XrLabel281"
        Me.XrLabel281.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel281.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel281.StylePriority.UseBorders = False
        Me.XrLabel281.StylePriority.UseBorderWidth = False
        Me.XrLabel281.StylePriority.UseFont = False
        Me.XrLabel281.StylePriority.UseTextAlignment = False
        Me.XrLabel281.Text = vbCrLf
        Me.XrLabel281.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel282
        '
        Me.XrLabel282.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel282.BorderWidth = 1.0!
        Me.XrLabel282.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel282.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 1019.0!)
        Me.XrLabel282.Multiline = True
        Me.XrLabel282.Name = "XrLabel282"
        Me.XrLabel282.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel282.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel282.StylePriority.UseBorders = False
        Me.XrLabel282.StylePriority.UseBorderWidth = False
        Me.XrLabel282.StylePriority.UseFont = False
        Me.XrLabel282.StylePriority.UseTextAlignment = False
        Me.XrLabel282.Text = vbCrLf
        Me.XrLabel282.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel283
        '
        Me.XrLabel283.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel283.BorderWidth = 1.0!
        Me.XrLabel283.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel283.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 1003.0!)
        Me.XrLabel283.Multiline = True
        Me.XrLabel283.Name = "XrLabel283"
        Me.XrLabel283.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel283.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel283.StylePriority.UseBorders = False
        Me.XrLabel283.StylePriority.UseBorderWidth = False
        Me.XrLabel283.StylePriority.UseFont = False
        Me.XrLabel283.StylePriority.UseTextAlignment = False
        Me.XrLabel283.Text = vbCrLf
        Me.XrLabel283.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel284
        '
        Me.XrLabel284.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel284.BorderWidth = 1.0!
        Me.XrLabel284.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel284.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 923.0004!)
        Me.XrLabel284.Multiline = True
        Me.XrLabel284.Name = "XrLabel284"
        Me.XrLabel284.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel284.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel284.StylePriority.UseBorders = False
        Me.XrLabel284.StylePriority.UseBorderWidth = False
        Me.XrLabel284.StylePriority.UseFont = False
        Me.XrLabel284.StylePriority.UseTextAlignment = False
        Me.XrLabel284.Text = vbCrLf
        Me.XrLabel284.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel285
        '
        Me.XrLabel285.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel285.BorderWidth = 1.0!
        Me.XrLabel285.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel285.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 939.0004!)
        Me.XrLabel285.Multiline = True
        Me.XrLabel285.Name = "XrLabel285"
        Me.XrLabel285.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel285.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel285.StylePriority.UseBorders = False
        Me.XrLabel285.StylePriority.UseBorderWidth = False
        Me.XrLabel285.StylePriority.UseFont = False
        Me.XrLabel285.StylePriority.UseTextAlignment = False
        Me.XrLabel285.Text = "S"
        Me.XrLabel285.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel286
        '
        Me.XrLabel286.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel286.BorderWidth = 1.0!
        Me.XrLabel286.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel286.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 955.0004!)
        Me.XrLabel286.Multiline = True
        Me.XrLabel286.Name = "XrLabel286"
        Me.XrLabel286.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel286.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel286.StylePriority.UseBorders = False
        Me.XrLabel286.StylePriority.UseBorderWidth = False
        Me.XrLabel286.StylePriority.UseFont = False
        Me.XrLabel286.StylePriority.UseTextAlignment = False
        Me.XrLabel286.Text = vbCrLf
        Me.XrLabel286.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel287
        '
        Me.XrLabel287.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel287.BorderWidth = 1.0!
        Me.XrLabel287.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel287.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 907.0004!)
        Me.XrLabel287.Multiline = True
        Me.XrLabel287.Name = "XrLabel287"
        Me.XrLabel287.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel287.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel287.StylePriority.UseBorders = False
        Me.XrLabel287.StylePriority.UseBorderWidth = False
        Me.XrLabel287.StylePriority.UseFont = False
        Me.XrLabel287.StylePriority.UseTextAlignment = False
        Me.XrLabel287.Text = vbCrLf
        Me.XrLabel287.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel288
        '
        Me.XrLabel288.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel288.BorderWidth = 1.0!
        Me.XrLabel288.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel288.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 891.0004!)
        Me.XrLabel288.Multiline = True
        Me.XrLabel288.Name = "XrLabel288"
        Me.XrLabel288.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel288.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel288.StylePriority.UseBorders = False
        Me.XrLabel288.StylePriority.UseBorderWidth = False
        Me.XrLabel288.StylePriority.UseFont = False
        Me.XrLabel288.StylePriority.UseTextAlignment = False
        Me.XrLabel288.Text = vbCrLf
        Me.XrLabel288.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel289
        '
        Me.XrLabel289.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel289.BorderWidth = 1.0!
        Me.XrLabel289.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel289.LocationFloat = New DevExpress.Utils.PointFloat(39.99992!, 875.0004!)
        Me.XrLabel289.Multiline = True
        Me.XrLabel289.Name = "XrLabel289"
        Me.XrLabel289.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel289.SizeF = New System.Drawing.SizeF(13.99999!, 13.99994!)
        Me.XrLabel289.StylePriority.UseBorders = False
        Me.XrLabel289.StylePriority.UseBorderWidth = False
        Me.XrLabel289.StylePriority.UseFont = False
        Me.XrLabel289.StylePriority.UseTextAlignment = False
        Me.XrLabel289.Text = "S"
        Me.XrLabel289.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel278
        '
        Me.XrLabel278.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel278.CanGrow = False
        Me.XrLabel278.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel278.LocationFloat = New DevExpress.Utils.PointFloat(57.99991!, 875.0004!)
        Me.XrLabel278.Name = "XrLabel278"
        Me.XrLabel278.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel278.SizeF = New System.Drawing.SizeF(128.0!, 14.00006!)
        Me.XrLabel278.StylePriority.UseBorders = False
        Me.XrLabel278.StylePriority.UseFont = False
        Me.XrLabel278.StylePriority.UseTextAlignment = False
        Me.XrLabel278.Text = "U VOZILU - TEST"
        Me.XrLabel278.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel267
        '
        Me.XrLabel267.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel267.BorderWidth = 1.0!
        Me.XrLabel267.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel267.LocationFloat = New DevExpress.Utils.PointFloat(21.99991!, 875.0004!)
        Me.XrLabel267.Multiline = True
        Me.XrLabel267.Name = "XrLabel267"
        Me.XrLabel267.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel267.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel267.StylePriority.UseBorders = False
        Me.XrLabel267.StylePriority.UseBorderWidth = False
        Me.XrLabel267.StylePriority.UseFont = False
        Me.XrLabel267.StylePriority.UseTextAlignment = False
        Me.XrLabel267.Text = "P"
        Me.XrLabel267.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel268
        '
        Me.XrLabel268.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel268.BorderWidth = 1.0!
        Me.XrLabel268.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel268.LocationFloat = New DevExpress.Utils.PointFloat(21.99991!, 891.0004!)
        Me.XrLabel268.Multiline = True
        Me.XrLabel268.Name = "XrLabel268"
        Me.XrLabel268.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel268.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel268.StylePriority.UseBorders = False
        Me.XrLabel268.StylePriority.UseBorderWidth = False
        Me.XrLabel268.StylePriority.UseFont = False
        Me.XrLabel268.StylePriority.UseTextAlignment = False
        Me.XrLabel268.Text = vbCrLf
        Me.XrLabel268.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel269
        '
        Me.XrLabel269.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel269.BorderWidth = 1.0!
        Me.XrLabel269.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel269.LocationFloat = New DevExpress.Utils.PointFloat(21.99991!, 907.0004!)
        Me.XrLabel269.Multiline = True
        Me.XrLabel269.Name = "XrLabel269"
        Me.XrLabel269.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel269.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel269.StylePriority.UseBorders = False
        Me.XrLabel269.StylePriority.UseBorderWidth = False
        Me.XrLabel269.StylePriority.UseFont = False
        Me.XrLabel269.StylePriority.UseTextAlignment = False
        Me.XrLabel269.Text = vbCrLf
        Me.XrLabel269.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel270
        '
        Me.XrLabel270.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel270.BorderWidth = 1.0!
        Me.XrLabel270.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel270.LocationFloat = New DevExpress.Utils.PointFloat(21.99991!, 955.0004!)
        Me.XrLabel270.Multiline = True
        Me.XrLabel270.Name = "XrLabel270"
        Me.XrLabel270.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel270.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel270.StylePriority.UseBorders = False
        Me.XrLabel270.StylePriority.UseBorderWidth = False
        Me.XrLabel270.StylePriority.UseFont = False
        Me.XrLabel270.StylePriority.UseTextAlignment = False
        Me.XrLabel270.Text = vbCrLf
        Me.XrLabel270.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel271
        '
        Me.XrLabel271.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel271.BorderWidth = 1.0!
        Me.XrLabel271.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel271.LocationFloat = New DevExpress.Utils.PointFloat(21.99991!, 939.0004!)
        Me.XrLabel271.Multiline = True
        Me.XrLabel271.Name = "XrLabel271"
        Me.XrLabel271.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel271.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel271.StylePriority.UseBorders = False
        Me.XrLabel271.StylePriority.UseBorderWidth = False
        Me.XrLabel271.StylePriority.UseFont = False
        Me.XrLabel271.StylePriority.UseTextAlignment = False
        Me.XrLabel271.Text = "P"
        Me.XrLabel271.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel272
        '
        Me.XrLabel272.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel272.BorderWidth = 1.0!
        Me.XrLabel272.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel272.LocationFloat = New DevExpress.Utils.PointFloat(21.99991!, 923.0004!)
        Me.XrLabel272.Multiline = True
        Me.XrLabel272.Name = "XrLabel272"
        Me.XrLabel272.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel272.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel272.StylePriority.UseBorders = False
        Me.XrLabel272.StylePriority.UseBorderWidth = False
        Me.XrLabel272.StylePriority.UseFont = False
        Me.XrLabel272.StylePriority.UseTextAlignment = False
        Me.XrLabel272.Text = vbCrLf
        Me.XrLabel272.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel273
        '
        Me.XrLabel273.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel273.BorderWidth = 1.0!
        Me.XrLabel273.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel273.LocationFloat = New DevExpress.Utils.PointFloat(21.99991!, 1003.0!)
        Me.XrLabel273.Multiline = True
        Me.XrLabel273.Name = "XrLabel273"
        Me.XrLabel273.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel273.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel273.StylePriority.UseBorders = False
        Me.XrLabel273.StylePriority.UseBorderWidth = False
        Me.XrLabel273.StylePriority.UseFont = False
        Me.XrLabel273.StylePriority.UseTextAlignment = False
        Me.XrLabel273.Text = vbCrLf
        Me.XrLabel273.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel274
        '
        Me.XrLabel274.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel274.BorderWidth = 1.0!
        Me.XrLabel274.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel274.LocationFloat = New DevExpress.Utils.PointFloat(21.99991!, 1019.0!)
        Me.XrLabel274.Multiline = True
        Me.XrLabel274.Name = "XrLabel274"
        Me.XrLabel274.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel274.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel274.StylePriority.UseBorders = False
        Me.XrLabel274.StylePriority.UseBorderWidth = False
        Me.XrLabel274.StylePriority.UseFont = False
        Me.XrLabel274.StylePriority.UseTextAlignment = False
        Me.XrLabel274.Text = vbCrLf
        Me.XrLabel274.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel275
        '
        Me.XrLabel275.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel275.BorderWidth = 1.0!
        Me.XrLabel275.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel275.LocationFloat = New DevExpress.Utils.PointFloat(21.99991!, 1035.0!)
        Me.XrLabel275.Multiline = True
        Me.XrLabel275.Name = "XrLabel275"
        Me.XrLabel275.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel275.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel275.StylePriority.UseBorders = False
        Me.XrLabel275.StylePriority.UseBorderWidth = False
        Me.XrLabel275.StylePriority.UseFont = False
        Me.XrLabel275.StylePriority.UseTextAlignment = False
        Me.XrLabel275.Text = vbCrLf
        Me.XrLabel275.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel276
        '
        Me.XrLabel276.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel276.BorderWidth = 1.0!
        Me.XrLabel276.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel276.LocationFloat = New DevExpress.Utils.PointFloat(21.99991!, 987.0004!)
        Me.XrLabel276.Multiline = True
        Me.XrLabel276.Name = "XrLabel276"
        Me.XrLabel276.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel276.SizeF = New System.Drawing.SizeF(14.0!, 14.0!)
        Me.XrLabel276.StylePriority.UseBorders = False
        Me.XrLabel276.StylePriority.UseBorderWidth = False
        Me.XrLabel276.StylePriority.UseFont = False
        Me.XrLabel276.StylePriority.UseTextAlignment = False
        Me.XrLabel276.Text = vbCrLf
        Me.XrLabel276.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel277
        '
        Me.XrLabel277.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel277.BorderWidth = 1.0!
        Me.XrLabel277.Font = New System.Drawing.Font("Tahoma", 7.0!)
    End Sub

End Class
