Partial Class PLSpecifikacijaFBiHReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lblPIORText
        '
        Me.lblPIORText.LocationFloat = New DevExpress.Utils.PointFloat(51.73569!, 312.1112!)
        Me.lblPIORText.Name = "lblPIORText"
        Me.lblPIORText.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lblPIORText.SizeF = New System.Drawing.SizeF(451.5592!, 23.0!)
        Me.lblPIORText.StylePriority.UseBorders = False
        Me.lblPIORText.StylePriority.UseBorderWidth = False
        Me.lblPIORText.StylePriority.UseFont = False
        Me.lblPIORText.StylePriority.UsePadding = False
        Me.lblPIORText.StylePriority.UseTextAlignment = False
        Me.lblPIORText.Text = "Doprinosi za penzijsko i invalidsko osiguranje"
        Me.lblPIORText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDIO3
        '
        Me.lblDIO3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDIO3.BorderWidth = 2.0!
        Me.lblDIO3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDIO3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 407.1113!)
        Me.lblDIO3.Name = "lblDIO3"
        Me.lblDIO3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 3, 100.0!)
        Me.lblDIO3.SizeF = New System.Drawing.SizeF(746.9999!, 29.20834!)
        Me.lblDIO3.StylePriority.UseBorders = False
        Me.lblDIO3.StylePriority.UseBorderWidth = False
        Me.lblDIO3.StylePriority.UseFont = False
        Me.lblDIO3.StylePriority.UsePadding = False
        Me.lblDIO3.StylePriority.UseTextAlignment = False
        Me.lblDIO3.Text = "Dio 3 - Podatci o doprinosima na osnovicu (na teret poslodavca/isplatioca)"
        Me.lblDIO3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel52
        '
        Me.XrLabel52.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel52.BorderWidth = 1.0!
        Me.XrLabel52.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(2.079972!, 381.1112!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(49.65572!, 26.0!)
        Me.XrLabel52.StylePriority.UseBorders = False
        Me.XrLabel52.StylePriority.UseBorderWidth = False
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.StylePriority.UsePadding = False
        Me.XrLabel52.StylePriority.UseTextAlignment = False
        Me.XrLabel52.Text = "19"
        Me.XrLabel52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel51
        '
        Me.XrLabel51.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel51.BorderWidth = 1.0!
        Me.XrLabel51.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(2.079972!, 358.1112!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        Me.XrLabel51.StylePriority.UseBorders = False
        Me.XrLabel51.StylePriority.UseBorderWidth = False
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.StylePriority.UsePadding = False
        Me.XrLabel51.StylePriority.UseTextAlignment = False
        Me.XrLabel51.Text = "18"
        Me.XrLabel51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel50
        '
        Me.XrLabel50.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel50.BorderWidth = 1.0!
        Me.XrLabel50.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(2.079972!, 335.1112!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        Me.XrLabel50.StylePriority.UseBorders = False
        Me.XrLabel50.StylePriority.UseBorderWidth = False
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.StylePriority.UsePadding = False
        Me.XrLabel50.StylePriority.UseTextAlignment = False
        Me.XrLabel50.Text = "17"
        Me.XrLabel50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel49
        '
        Me.XrLabel49.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel49.BorderWidth = 1.0!
        Me.XrLabel49.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(2.079972!, 312.1112!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        Me.XrLabel49.StylePriority.UseBorders = False
        Me.XrLabel49.StylePriority.UseBorderWidth = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UsePadding = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        Me.XrLabel49.Text = "16"
        Me.XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel48
        '
        Me.XrLabel48.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel48.BorderWidth = 1.0!
        Me.XrLabel48.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(610.8195!, 286.1112!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(134.0207!, 26.0!)
        Me.XrLabel48.StylePriority.UseBorders = False
        Me.XrLabel48.StylePriority.UseBorderWidth = False
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.StylePriority.UsePadding = False
        Me.XrLabel48.StylePriority.UseTextAlignment = False
        Me.XrLabel48.Text = "d) Iznos"
        Me.XrLabel48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel47
        '
        Me.XrLabel47.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel47.BorderWidth = 1.0!
        Me.XrLabel47.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(503.2985!, 286.1111!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(107.521!, 26.0!)
        Me.XrLabel47.StylePriority.UseBorders = False
        Me.XrLabel47.StylePriority.UseBorderWidth = False
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.StylePriority.UsePadding = False
        Me.XrLabel47.StylePriority.UseTextAlignment = False
        Me.XrLabel47.Text = "c) Stopa"
        Me.XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel46
        '
        Me.XrLabel46.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel46.BorderWidth = 1.0!
        Me.XrLabel46.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(51.73903!, 286.1111!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(451.5596!, 26.0!)
        Me.XrLabel46.StylePriority.UseBorders = False
        Me.XrLabel46.StylePriority.UseBorderWidth = False
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.StylePriority.UsePadding = False
        Me.XrLabel46.StylePriority.UseTextAlignment = False
        Me.XrLabel46.Text = "b) Opis"
        Me.XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel45
        '
        Me.XrLabel45.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel45.BorderWidth = 1.0!
        Me.XrLabel45.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(2.083309!, 286.1112!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(49.65572!, 26.0!)
        Me.XrLabel45.StylePriority.UseBorders = False
        Me.XrLabel45.StylePriority.UseBorderWidth = False
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UsePadding = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        Me.XrLabel45.Text = "a) R.Br."
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine5
        '
        Me.XrLine5.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine5.LineWidth = 2
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(744.9999!, 286.1112!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(2.0!, 120.9999!)
        '
        'XrLine4
        '
        Me.XrLine4.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine4.LineWidth = 2
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 286.1112!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(2.0!, 121.0!)
        '
        'XrLabel44
        '
        Me.XrLabel44.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(503.2983!, 132.9512!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(241.5418!, 6.0!)
        Me.XrLabel44.StylePriority.UseBorders = False
        Me.XrLabel44.Text = " "
        '
        'XrLabel43
        '
        Me.XrLabel43.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(324.3055!, 132.9512!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(178.9928!, 6.0!)
        Me.XrLabel43.StylePriority.UseBorders = False
        Me.XrLabel43.Text = " "
        '
        'XrLabel42
        '
        Me.XrLabel42.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(148.9585!, 132.9512!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(175.3473!, 6.0!)
        Me.XrLabel42.StylePriority.UseBorders = False
        Me.XrLabel42.Text = " "
        '
        'XrLabel41
        '
        Me.XrLabel41.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(2.000131!, 132.9512!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(146.9582!, 6.0!)
        Me.XrLabel41.StylePriority.UseBorders = False
        Me.XrLabel41.Text = " "
        '
        'lblDIO2
        '
        Me.lblDIO2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDIO2.BorderWidth = 2.0!
        Me.lblDIO2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDIO2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 262.1112!)
        Me.lblDIO2.Name = "lblDIO2"
        Me.lblDIO2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDIO2.SizeF = New System.Drawing.SizeF(746.9999!, 24.0!)
        Me.lblDIO2.StylePriority.UseBorders = False
        Me.lblDIO2.StylePriority.UseBorderWidth = False
        Me.lblDIO2.StylePriority.UseFont = False
        Me.lblDIO2.StylePriority.UseTextAlignment = False
        Me.lblDIO2.Text = "Dio 2 - Podatci o doprinosima iz osnovice (na teret osiguranika)"
        Me.lblDIO2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel39
        '
        Me.XrLabel39.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel39.BorderWidth = 1.0!
        Me.XrLabel39.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(572.2776!, 231.7706!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(166.6597!, 15.29167!)
        Me.XrLabel39.StylePriority.UseBorders = False
        Me.XrLabel39.StylePriority.UseBorderWidth = False
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        Me.XrLabel39.Text = "c) samo poreza"
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel38
        '
        Me.XrLabel38.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel38.BorderWidth = 1.0!
        Me.XrLabel38.CanGrow = False
        Me.XrLabel38.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(548.9375!, 231.7706!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(18.47906!, 15.29164!)
        Me.XrLabel38.StylePriority.UseBorders = False
        Me.XrLabel38.StylePriority.UseBorderWidth = False
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = " "
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel38.WordWrap = False
        '
        'XrLabel37
        '
        Me.XrLabel37.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel37.BorderWidth = 1.0!
        Me.XrLabel37.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(308.7847!, 231.7706!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(166.6597!, 15.29167!)
        Me.XrLabel37.StylePriority.UseBorders = False
        Me.XrLabel37.StylePriority.UseBorderWidth = False
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.Text = "b) samo doprinosa"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel36
        '
        Me.XrLabel36.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel36.BorderWidth = 1.0!
        Me.XrLabel36.CanGrow = False
        Me.XrLabel36.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(285.4445!, 231.7706!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(18.47906!, 15.29164!)
        Me.XrLabel36.StylePriority.UseBorders = False
        Me.XrLabel36.StylePriority.UseBorderWidth = False
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = " "
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel36.WordWrap = False
        '
        'XrLabel35
        '
        Me.XrLabel35.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel35.BorderWidth = 1.0!
        Me.XrLabel35.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(56.59718!, 231.7706!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(166.6597!, 15.29167!)
        Me.XrLabel35.StylePriority.UseBorders = False
        Me.XrLabel35.StylePriority.UseBorderWidth = False
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.Text = "a) doprinosa i poreza"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel34
        '
        Me.XrLabel34.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel34.BorderWidth = 1.0!
        Me.XrLabel34.CanGrow = False
        Me.XrLabel34.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(33.25997!, 231.7706!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(18.47906!, 15.29164!)
        Me.XrLabel34.StylePriority.UseBorders = False
        Me.XrLabel34.StylePriority.UseBorderWidth = False
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = " "
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel34.WordWrap = False
        '
        'XrLabel33
        '
        Me.XrLabel33.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel33.BorderWidth = 1.0!
        Me.XrLabel33.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(2.000101!, 215.7847!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(742.9998!, 15.98605!)
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseBorderWidth = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UsePadding = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "15) Vrsta isplate (označiti odgovarajuće polje)"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblIzuzeciTacka10
        '
        Me.lblIzuzeciTacka10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblIzuzeciTacka10.BorderWidth = 1.0!
        Me.lblIzuzeciTacka10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblIzuzeciTacka10.LocationFloat = New DevExpress.Utils.PointFloat(570.3403!, 159.0!)
        Me.lblIzuzeciTacka10.Name = "lblIzuzeciTacka10"
        Me.lblIzuzeciTacka10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIzuzeciTacka10.SizeF = New System.Drawing.SizeF(166.6597!, 15.29169!)
        Me.lblIzuzeciTacka10.StylePriority.UseBorders = False
        Me.lblIzuzeciTacka10.StylePriority.UseBorderWidth = False
        Me.lblIzuzeciTacka10.StylePriority.UseFont = False
        Me.lblIzuzeciTacka10.StylePriority.UseTextAlignment = False
        Me.lblIzuzeciTacka10.Text = "Izuzetci po članu 6. tačka 10. Zakona"
        Me.lblIzuzeciTacka10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel31
        '
        Me.XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel31.BorderWidth = 1.0!
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(570.3403!, 141.0346!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(166.6597!, 15.29167!)
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseBorderWidth = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "Nerezidenti"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel30
        '
        Me.XrLabel30.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel30.BorderWidth = 1.0!
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(542.3403!, 159.0!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(18.47906!, 15.29164!)
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseBorderWidth = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = " "
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel28
        '
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel28.BorderWidth = 1.0!
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(542.3403!, 141.0346!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(18.47913!, 15.29164!)
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseBorderWidth = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = " "
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel26
        '
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel26.BorderWidth = 1.0!
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(516.8194!, 159.0!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(22.47913!, 15.29167!)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseBorderWidth = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "12)"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel13.BorderWidth = 1.0!
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(516.8194!, 141.0346!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(22.47913!, 15.29164!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseBorderWidth = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "11)"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBruto
        '
        Me.lblBruto.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblBruto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.BRUTO", "{0:n2}")})
        Me.lblBruto.LocationFloat = New DevExpress.Utils.PointFloat(324.3058!, 156.3262!)
        Me.lblBruto.Name = "lblBruto"
        Me.lblBruto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBruto.SizeF = New System.Drawing.SizeF(178.9927!, 59.45845!)
        Me.lblBruto.StylePriority.UseBorders = False
        Me.lblBruto.StylePriority.UseTextAlignment = False
        Me.lblBruto.Text = "lblBruto"
        Me.lblBruto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel8.BorderWidth = 1.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(324.3058!, 138.9513!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(178.9927!, 17.37495!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseBorderWidth = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UsePadding = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "10) Ukupne plaće"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblGodinaDo3
        '
        Me.lblGodinaDo3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaDo3.BorderWidth = 1.0!
        Me.lblGodinaDo3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaDo3.LocationFloat = New DevExpress.Utils.PointFloat(682.8196!, 107.0!)
        Me.lblGodinaDo3.Name = "lblGodinaDo3"
        Me.lblGodinaDo3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaDo3.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaDo3.StylePriority.UseBorders = False
        Me.lblGodinaDo3.StylePriority.UseBorderWidth = False
        Me.lblGodinaDo3.StylePriority.UseFont = False
        Me.lblGodinaDo3.StylePriority.UseTextAlignment = False
        Me.lblGodinaDo3.Text = "8"
        Me.lblGodinaDo3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaDo4
        '
        Me.lblGodinaDo4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaDo4.BorderWidth = 1.0!
        Me.lblGodinaDo4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaDo4.LocationFloat = New DevExpress.Utils.PointFloat(700.8195!, 107.0!)
        Me.lblGodinaDo4.Name = "lblGodinaDo4"
        Me.lblGodinaDo4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaDo4.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaDo4.StylePriority.UseBorders = False
        Me.lblGodinaDo4.StylePriority.UseBorderWidth = False
        Me.lblGodinaDo4.StylePriority.UseFont = False
        Me.lblGodinaDo4.StylePriority.UseTextAlignment = False
        Me.lblGodinaDo4.Text = "8"
        Me.lblGodinaDo4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaDo1
        '
        Me.lblGodinaDo1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaDo1.BorderWidth = 1.0!
        Me.lblGodinaDo1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaDo1.LocationFloat = New DevExpress.Utils.PointFloat(646.8195!, 107.0!)
        Me.lblGodinaDo1.Name = "lblGodinaDo1"
        Me.lblGodinaDo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaDo1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaDo1.StylePriority.UseBorders = False
        Me.lblGodinaDo1.StylePriority.UseBorderWidth = False
        Me.lblGodinaDo1.StylePriority.UseFont = False
        Me.lblGodinaDo1.StylePriority.UseTextAlignment = False
        Me.lblGodinaDo1.Text = "8"
        Me.lblGodinaDo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaDo2
        '
        Me.lblGodinaDo2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaDo2.BorderWidth = 1.0!
        Me.lblGodinaDo2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaDo2.LocationFloat = New DevExpress.Utils.PointFloat(664.8195!, 107.0!)
        Me.lblGodinaDo2.Name = "lblGodinaDo2"
        Me.lblGodinaDo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaDo2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaDo2.StylePriority.UseBorders = False
        Me.lblGodinaDo2.StylePriority.UseBorderWidth = False
        Me.lblGodinaDo2.StylePriority.UseFont = False
        Me.lblGodinaDo2.StylePriority.UseTextAlignment = False
        Me.lblGodinaDo2.Text = "8"
        Me.lblGodinaDo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd4
        '
        Me.lblGodinaOd4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd4.BorderWidth = 1.0!
        Me.lblGodinaOd4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd4.LocationFloat = New DevExpress.Utils.PointFloat(700.8196!, 85.0!)
        Me.lblGodinaOd4.Name = "lblGodinaOd4"
        Me.lblGodinaOd4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaOd4.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaOd4.StylePriority.UseBorders = False
        Me.lblGodinaOd4.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd4.StylePriority.UseFont = False
        Me.lblGodinaOd4.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd4.Text = "8"
        Me.lblGodinaOd4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd3
        '
        Me.lblGodinaOd3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd3.BorderWidth = 1.0!
        Me.lblGodinaOd3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd3.LocationFloat = New DevExpress.Utils.PointFloat(682.8196!, 85.0!)
        Me.lblGodinaOd3.Name = "lblGodinaOd3"
        Me.lblGodinaOd3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaOd3.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaOd3.StylePriority.UseBorders = False
        Me.lblGodinaOd3.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd3.StylePriority.UseFont = False
        Me.lblGodinaOd3.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd3.Text = "8"
        Me.lblGodinaOd3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd2
        '
        Me.lblGodinaOd2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd2.BorderWidth = 1.0!
        Me.lblGodinaOd2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd2.LocationFloat = New DevExpress.Utils.PointFloat(664.8196!, 85.0!)
        Me.lblGodinaOd2.Name = "lblGodinaOd2"
        Me.lblGodinaOd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaOd2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaOd2.StylePriority.UseBorders = False
        Me.lblGodinaOd2.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd2.StylePriority.UseFont = False
        Me.lblGodinaOd2.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd2.Text = "8"
        Me.lblGodinaOd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd1
        '
        Me.lblGodinaOd1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd1.BorderWidth = 1.0!
        Me.lblGodinaOd1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd1.LocationFloat = New DevExpress.Utils.PointFloat(646.8196!, 85.0!)
        Me.lblGodinaOd1.Name = "lblGodinaOd1"
        Me.lblGodinaOd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaOd1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaOd1.StylePriority.UseBorders = False
        Me.lblGodinaOd1.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd1.StylePriority.UseFont = False
        Me.lblGodinaOd1.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd1.Text = "8"
        Me.lblGodinaOd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecDo1
        '
        Me.lblMjesecDo1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMjesecDo1.BorderWidth = 1.0!
        Me.lblMjesecDo1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjesecDo1.LocationFloat = New DevExpress.Utils.PointFloat(592.8195!, 107.0!)
        Me.lblMjesecDo1.Name = "lblMjesecDo1"
        Me.lblMjesecDo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjesecDo1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblMjesecDo1.StylePriority.UseBorders = False
        Me.lblMjesecDo1.StylePriority.UseBorderWidth = False
        Me.lblMjesecDo1.StylePriority.UseFont = False
        Me.lblMjesecDo1.StylePriority.UseTextAlignment = False
        Me.lblMjesecDo1.Text = "8"
        Me.lblMjesecDo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecDo2
        '
        Me.lblMjesecDo2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMjesecDo2.BorderWidth = 1.0!
        Me.lblMjesecDo2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjesecDo2.LocationFloat = New DevExpress.Utils.PointFloat(610.8196!, 107.0!)
    End Sub

End Class
