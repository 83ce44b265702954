Imports LineWin
Partial Class PLSpecifikacijaFBiHReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.XrLabel93.SizeF = New System.Drawing.SizeF(49.65572!, 26.0!)
        Me.XrLabel93.StylePriority.UseBorders = False
        Me.XrLabel93.StylePriority.UseBorderWidth = False
        Me.XrLabel93.StylePriority.UseFont = False
        Me.XrLabel93.StylePriority.UsePadding = False
        Me.XrLabel93.StylePriority.UseTextAlignment = False
        Me.XrLabel93.Text = "a) R.Br."
        Me.XrLabel93.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDoprinosiFirma
        '
        Me.lblDoprinosiFirma.LocationFloat = New DevExpress.Utils.PointFloat(610.9!, 577.3196!)
        Me.lblDoprinosiFirma.Name = "lblDoprinosiFirma"
        Me.lblDoprinosiFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDoprinosiFirma.SizeF = New System.Drawing.SizeF(133.9382!, 26.0!)
        Me.lblDoprinosiFirma.StylePriority.UseTextAlignment = False
        Me.lblDoprinosiFirma.Text = "lblDoprinosiFirma"
        Me.lblDoprinosiFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel92
        '
        Me.XrLabel92.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel92.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel92.LocationFloat = New DevExpress.Utils.PointFloat(503.2999!, 577.3196!)
        Me.XrLabel92.Name = "XrLabel92"
        Me.XrLabel92.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel92.SizeF = New System.Drawing.SizeF(107.5194!, 26.0!)
        Me.XrLabel92.StylePriority.UseBackColor = False
        Me.XrLabel92.StylePriority.UseBorders = False
        Me.XrLabel92.Text = " "
        '
        'lblZDRDOD
        '
        Me.lblZDRDOD.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblZDRDOD.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.ZDR_DOD_IZNOS", "{0:n2}")})
        Me.lblZDRDOD.LocationFloat = New DevExpress.Utils.PointFloat(610.9!, 554.3196!)
        Me.lblZDRDOD.Name = "lblZDRDOD"
        Me.lblZDRDOD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZDRDOD.SizeF = New System.Drawing.SizeF(133.9382!, 23.0!)
        Me.lblZDRDOD.StylePriority.UseBorders = False
        Me.lblZDRDOD.StylePriority.UseTextAlignment = False
        Me.lblZDRDOD.Text = "lblZDRDOD"
        Me.lblZDRDOD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel90
        '
        Me.XrLabel90.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel90.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.ZDR_DOD_POSTO", "{0:n2}")})
        Me.XrLabel90.LocationFloat = New DevExpress.Utils.PointFloat(503.2999!, 554.3196!)
        Me.XrLabel90.Name = "XrLabel90"
        Me.XrLabel90.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel90.SizeF = New System.Drawing.SizeF(107.5194!, 23.0!)
        Me.XrLabel90.StylePriority.UseBorders = False
        Me.XrLabel90.StylePriority.UseTextAlignment = False
        Me.XrLabel90.Text = "XrLabel90"
        Me.XrLabel90.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPIODOD
        '
        Me.lblPIODOD.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPIODOD.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.PIO_DOD_IZNOS", "{0:n2}")})
        Me.lblPIODOD.LocationFloat = New DevExpress.Utils.PointFloat(610.9!, 531.3197!)
        Me.lblPIODOD.Name = "lblPIODOD"
        Me.lblPIODOD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPIODOD.SizeF = New System.Drawing.SizeF(133.8597!, 22.99991!)
        Me.lblPIODOD.StylePriority.UseBorders = False
        Me.lblPIODOD.StylePriority.UseTextAlignment = False
        Me.lblPIODOD.Text = "lblPIODOD"
        Me.lblPIODOD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel88
        '
        Me.XrLabel88.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel88.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.PIO_DOD_POSTO", "{0:n2}")})
        Me.XrLabel88.LocationFloat = New DevExpress.Utils.PointFloat(503.2999!, 531.3196!)
        Me.XrLabel88.Name = "XrLabel88"
        Me.XrLabel88.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel88.SizeF = New System.Drawing.SizeF(107.5194!, 22.99991!)
        Me.XrLabel88.StylePriority.UseBorders = False
        Me.XrLabel88.StylePriority.UseTextAlignment = False
        Me.XrLabel88.Text = "XrLabel88"
        Me.XrLabel88.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNEZF
        '
        Me.lblNEZF.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNEZF.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.NEZF_IZNOS", "{0:n2}")})
        Me.lblNEZF.LocationFloat = New DevExpress.Utils.PointFloat(610.9!, 508.3196!)
        Me.lblNEZF.Name = "lblNEZF"
        Me.lblNEZF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNEZF.SizeF = New System.Drawing.SizeF(133.8597!, 23.00003!)
        Me.lblNEZF.StylePriority.UseBorders = False
        Me.lblNEZF.StylePriority.UseTextAlignment = False
        Me.lblNEZF.Text = "lblNEZF"
        Me.lblNEZF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel86
        '
        Me.XrLabel86.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel86.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.NEZF_POSTO", "{0:n2}")})
        Me.XrLabel86.LocationFloat = New DevExpress.Utils.PointFloat(503.2999!, 508.3196!)
        Me.XrLabel86.Name = "XrLabel86"
        Me.XrLabel86.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel86.SizeF = New System.Drawing.SizeF(107.5194!, 23.0!)
        Me.XrLabel86.StylePriority.UseBorders = False
        Me.XrLabel86.StylePriority.UseTextAlignment = False
        Me.XrLabel86.Text = "XrLabel86"
        Me.XrLabel86.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblZDRF
        '
        Me.lblZDRF.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblZDRF.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.ZDRF_IZNOS", "{0:n2}")})
        Me.lblZDRF.LocationFloat = New DevExpress.Utils.PointFloat(610.9!, 485.3196!)
        Me.lblZDRF.Name = "lblZDRF"
        Me.lblZDRF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZDRF.SizeF = New System.Drawing.SizeF(133.9382!, 23.0!)
        Me.lblZDRF.StylePriority.UseBorders = False
        Me.lblZDRF.StylePriority.UseTextAlignment = False
        Me.lblZDRF.Text = "lblZDRF"
        Me.lblZDRF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel84
        '
        Me.XrLabel84.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel84.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.ZDRF_POSTO", "{0:n2}")})
        Me.XrLabel84.LocationFloat = New DevExpress.Utils.PointFloat(503.2999!, 485.3196!)
        Me.XrLabel84.Name = "XrLabel84"
        Me.XrLabel84.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel84.SizeF = New System.Drawing.SizeF(107.5212!, 23.0!)
        Me.XrLabel84.StylePriority.UseBorders = False
        Me.XrLabel84.StylePriority.UseTextAlignment = False
        Me.XrLabel84.Text = "XrLabel84"
        Me.XrLabel84.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPIOF
        '
        Me.lblPIOF.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPIOF.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.PIOF_IZNOS", "{0:n2}")})
        Me.lblPIOF.LocationFloat = New DevExpress.Utils.PointFloat(610.9!, 462.3196!)
        Me.lblPIOF.Name = "lblPIOF"
        Me.lblPIOF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPIOF.SizeF = New System.Drawing.SizeF(133.9382!, 23.0!)
        Me.lblPIOF.StylePriority.UseBorders = False
        Me.lblPIOF.StylePriority.UseTextAlignment = False
        Me.lblPIOF.Text = "lblPIOF"
        Me.lblPIOF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel82
        '
        Me.XrLabel82.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel82.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.PIOF_POSTO", "{0:n2}")})
        Me.XrLabel82.LocationFloat = New DevExpress.Utils.PointFloat(503.2999!, 462.3196!)
        Me.XrLabel82.Name = "XrLabel82"
        Me.XrLabel82.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel82.SizeF = New System.Drawing.SizeF(107.5195!, 23.00003!)
        Me.XrLabel82.StylePriority.UseBorders = False
        Me.XrLabel82.StylePriority.UseTextAlignment = False
        Me.XrLabel82.Text = "XrLabel82"
        Me.XrLabel82.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDIO4
        '
        Me.lblDIO4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDIO4.BorderWidth = 2.0!
        Me.lblDIO4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDIO4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 603.3196!)
        Me.lblDIO4.Name = "lblDIO4"
        Me.lblDIO4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 3, 100.0!)
        Me.lblDIO4.SizeF = New System.Drawing.SizeF(746.9999!, 29.20834!)
        Me.lblDIO4.StylePriority.UseBorders = False
        Me.lblDIO4.StylePriority.UseBorderWidth = False
        Me.lblDIO4.StylePriority.UseFont = False
        Me.lblDIO4.StylePriority.UsePadding = False
        Me.lblDIO4.StylePriority.UseTextAlignment = False
        Me.lblDIO4.Text = "Dio 4 - Podatci o obavezama"
        Me.lblDIO4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel80
        '
        Me.XrLabel80.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel80.BorderWidth = 1.0!
        Me.XrLabel80.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel80.LocationFloat = New DevExpress.Utils.PointFloat(51.74109!, 577.3196!)
        Me.XrLabel80.Name = "XrLabel80"
        Me.XrLabel80.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel80.SizeF = New System.Drawing.SizeF(451.5592!, 26.0!)
        Me.XrLabel80.StylePriority.UseBorders = False
        Me.XrLabel80.StylePriority.UseBorderWidth = False
        Me.XrLabel80.StylePriority.UseFont = False
        Me.XrLabel80.StylePriority.UsePadding = False
        Me.XrLabel80.StylePriority.UseTextAlignment = False
        Me.XrLabel80.Text = "Ukupni doprinosi (20 + 21 + 22 + 23 +24)"
        Me.XrLabel80.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel79
        '
        Me.XrLabel79.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel79.BorderWidth = 1.0!
        Me.XrLabel79.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel79.LocationFloat = New DevExpress.Utils.PointFloat(51.74109!, 554.3195!)
        Me.XrLabel79.Name = "XrLabel79"
        Me.XrLabel79.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel79.SizeF = New System.Drawing.SizeF(451.5592!, 23.0!)
        Me.XrLabel79.StylePriority.UseBorders = False
        Me.XrLabel79.StylePriority.UseBorderWidth = False
        Me.XrLabel79.StylePriority.UseFont = False
        Me.XrLabel79.StylePriority.UsePadding = False
        Me.XrLabel79.StylePriority.UseTextAlignment = False
        Me.XrLabel79.Text = "Dodatni doprinosi za zdravstveno osiguranje"
        Me.XrLabel79.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel78
        '
        Me.XrLabel78.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel78.BorderWidth = 1.0!
        Me.XrLabel78.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel78.LocationFloat = New DevExpress.Utils.PointFloat(51.74109!, 531.3196!)
        Me.XrLabel78.Name = "XrLabel78"
        Me.XrLabel78.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel78.SizeF = New System.Drawing.SizeF(451.5592!, 23.0!)
        Me.XrLabel78.StylePriority.UseBorders = False
        Me.XrLabel78.StylePriority.UseBorderWidth = False
        Me.XrLabel78.StylePriority.UseFont = False
        Me.XrLabel78.StylePriority.UsePadding = False
        Me.XrLabel78.StylePriority.UseTextAlignment = False
        Me.XrLabel78.Text = "Dodatni doprinosi za penzijsko i invalidsko osiguranje"
        Me.XrLabel78.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel77
        '
        Me.XrLabel77.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel77.BorderWidth = 1.0!
        Me.XrLabel77.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel77.LocationFloat = New DevExpress.Utils.PointFloat(51.74107!, 508.3196!)
        Me.XrLabel77.Name = "XrLabel77"
        Me.XrLabel77.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel77.SizeF = New System.Drawing.SizeF(451.5592!, 23.0!)
        Me.XrLabel77.StylePriority.UseBorders = False
        Me.XrLabel77.StylePriority.UseBorderWidth = False
        Me.XrLabel77.StylePriority.UseFont = False
        Me.XrLabel77.StylePriority.UsePadding = False
        Me.XrLabel77.StylePriority.UseTextAlignment = False
        Me.XrLabel77.Text = "Doprinosi za osiguranje od nezaposlenosti"
        Me.XrLabel77.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel76
        '
        Me.XrLabel76.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel76.BorderWidth = 1.0!
        Me.XrLabel76.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel76.LocationFloat = New DevExpress.Utils.PointFloat(51.74107!, 485.3196!)
        Me.XrLabel76.Name = "XrLabel76"
        Me.XrLabel76.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel76.SizeF = New System.Drawing.SizeF(451.5592!, 23.0!)
        Me.XrLabel76.StylePriority.UseBorders = False
        Me.XrLabel76.StylePriority.UseBorderWidth = False
        Me.XrLabel76.StylePriority.UseFont = False
        Me.XrLabel76.StylePriority.UsePadding = False
        Me.XrLabel76.StylePriority.UseTextAlignment = False
        Me.XrLabel76.Text = "Doprinosi za zdravstveno osiguranje"
        Me.XrLabel76.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPIOFText
        '
        Me.lblPIOFText.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblPIOFText.BorderWidth = 1.0!
        Me.lblPIOFText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblPIOFText.LocationFloat = New DevExpress.Utils.PointFloat(51.74107!, 462.3196!)
        Me.lblPIOFText.Name = "lblPIOFText"
        Me.lblPIOFText.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lblPIOFText.SizeF = New System.Drawing.SizeF(451.5592!, 23.0!)
        Me.lblPIOFText.StylePriority.UseBorders = False
        Me.lblPIOFText.StylePriority.UseBorderWidth = False
        Me.lblPIOFText.StylePriority.UseFont = False
        Me.lblPIOFText.StylePriority.UsePadding = False
        Me.lblPIOFText.StylePriority.UseTextAlignment = False
        Me.lblPIOFText.Text = "Doprinosi za penzijsko i invalidsko osiguranje"
        Me.lblPIOFText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine7
        '
        Me.XrLine7.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine7.LineWidth = 2.0!
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(744.9999!, 436.3196!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(2.0!, 167.0!)
        '
        'XrLabel74
        '
        Me.XrLabel74.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel74.BorderWidth = 1.0!
        Me.XrLabel74.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel74.LocationFloat = New DevExpress.Utils.PointFloat(610.9!, 436.3196!)
        Me.XrLabel74.Name = "XrLabel74"
        Me.XrLabel74.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel74.SizeF = New System.Drawing.SizeF(133.9382!, 26.0!)
        Me.XrLabel74.StylePriority.UseBorders = False
        Me.XrLabel74.StylePriority.UseBorderWidth = False
        Me.XrLabel74.StylePriority.UseFont = False
        Me.XrLabel74.StylePriority.UsePadding = False
        Me.XrLabel74.StylePriority.UseTextAlignment = False
        Me.XrLabel74.Text = "d) Iznos"
        Me.XrLabel74.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel73
        '
        Me.XrLabel73.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel73.BorderWidth = 1.0!
        Me.XrLabel73.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel73.LocationFloat = New DevExpress.Utils.PointFloat(503.2999!, 436.3196!)
        Me.XrLabel73.Name = "XrLabel73"
        Me.XrLabel73.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel73.SizeF = New System.Drawing.SizeF(107.521!, 26.0!)
        Me.XrLabel73.StylePriority.UseBorders = False
        Me.XrLabel73.StylePriority.UseBorderWidth = False
        Me.XrLabel73.StylePriority.UseFont = False
        Me.XrLabel73.StylePriority.UsePadding = False
        Me.XrLabel73.StylePriority.UseTextAlignment = False
        Me.XrLabel73.Text = "c) Stopa"
        Me.XrLabel73.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel72
        '
        Me.XrLabel72.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel72.BorderWidth = 1.0!
        Me.XrLabel72.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel72.LocationFloat = New DevExpress.Utils.PointFloat(51.74067!, 436.3196!)
        Me.XrLabel72.Name = "XrLabel72"
        Me.XrLabel72.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel72.SizeF = New System.Drawing.SizeF(451.5596!, 26.0!)
        Me.XrLabel72.StylePriority.UseBorders = False
        Me.XrLabel72.StylePriority.UseBorderWidth = False
        Me.XrLabel72.StylePriority.UseFont = False
        Me.XrLabel72.StylePriority.UsePadding = False
        Me.XrLabel72.StylePriority.UseTextAlignment = False
        Me.XrLabel72.Text = "b) Opis"
        Me.XrLabel72.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel71
        '
        Me.XrLabel71.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel71.BorderWidth = 1.0!
        Me.XrLabel71.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel71.LocationFloat = New DevExpress.Utils.PointFloat(2.079972!, 577.3196!)
        Me.XrLabel71.Name = "XrLabel71"
        Me.XrLabel71.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel71.SizeF = New System.Drawing.SizeF(49.65572!, 26.0!)
        Me.XrLabel71.StylePriority.UseBorders = False
        Me.XrLabel71.StylePriority.UseBorderWidth = False
        Me.XrLabel71.StylePriority.UseFont = False
        Me.XrLabel71.StylePriority.UsePadding = False
        Me.XrLabel71.StylePriority.UseTextAlignment = False
        Me.XrLabel71.Text = "25"
        Me.XrLabel71.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel70
        '
        Me.XrLabel70.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel70.BorderWidth = 1.0!
        Me.XrLabel70.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel70.LocationFloat = New DevExpress.Utils.PointFloat(2.083373!, 554.3196!)
        Me.XrLabel70.Name = "XrLabel70"
        Me.XrLabel70.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel70.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        Me.XrLabel70.StylePriority.UseBorders = False
        Me.XrLabel70.StylePriority.UseBorderWidth = False
        Me.XrLabel70.StylePriority.UseFont = False
        Me.XrLabel70.StylePriority.UsePadding = False
        Me.XrLabel70.StylePriority.UseTextAlignment = False
        Me.XrLabel70.Text = "24"
        Me.XrLabel70.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel69
        '
        Me.XrLabel69.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel69.BorderWidth = 1.0!
        Me.XrLabel69.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel69.LocationFloat = New DevExpress.Utils.PointFloat(2.083373!, 531.3196!)
        Me.XrLabel69.Name = "XrLabel69"
        Me.XrLabel69.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel69.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        Me.XrLabel69.StylePriority.UseBorders = False
        Me.XrLabel69.StylePriority.UseBorderWidth = False
        Me.XrLabel69.StylePriority.UseFont = False
        Me.XrLabel69.StylePriority.UsePadding = False
        Me.XrLabel69.StylePriority.UseTextAlignment = False
        Me.XrLabel69.Text = "23"
        Me.XrLabel69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel68
        '
        Me.XrLabel68.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel68.BorderWidth = 1.0!
        Me.XrLabel68.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel68.LocationFloat = New DevExpress.Utils.PointFloat(2.082578!, 508.3196!)
        Me.XrLabel68.Name = "XrLabel68"
        Me.XrLabel68.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel68.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        Me.XrLabel68.StylePriority.UseBorders = False
        Me.XrLabel68.StylePriority.UseBorderWidth = False
        Me.XrLabel68.StylePriority.UseFont = False
        Me.XrLabel68.StylePriority.UsePadding = False
        Me.XrLabel68.StylePriority.UseTextAlignment = False
        Me.XrLabel68.Text = "22"
        Me.XrLabel68.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel66
        '
        Me.XrLabel66.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel66.BorderWidth = 1.0!
        Me.XrLabel66.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel66.LocationFloat = New DevExpress.Utils.PointFloat(2.083373!, 462.3196!)
        Me.XrLabel66.Name = "XrLabel66"
        Me.XrLabel66.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel66.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        Me.XrLabel66.StylePriority.UseBorders = False
        Me.XrLabel66.StylePriority.UseBorderWidth = False
        Me.XrLabel66.StylePriority.UseFont = False
        Me.XrLabel66.StylePriority.UsePadding = False
        Me.XrLabel66.StylePriority.UseTextAlignment = False
        Me.XrLabel66.Text = "20"
        Me.XrLabel66.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel67
        '
        Me.XrLabel67.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel67.BorderWidth = 1.0!
        Me.XrLabel67.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel67.LocationFloat = New DevExpress.Utils.PointFloat(2.082578!, 485.3196!)
        Me.XrLabel67.Name = "XrLabel67"
        Me.XrLabel67.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel67.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        Me.XrLabel67.StylePriority.UseBorders = False
        Me.XrLabel67.StylePriority.UseBorderWidth = False
        Me.XrLabel67.StylePriority.UseFont = False
        Me.XrLabel67.StylePriority.UsePadding = False
        Me.XrLabel67.StylePriority.UseTextAlignment = False
        Me.XrLabel67.Text = "21"
        Me.XrLabel67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine6
        '
        Me.XrLine6.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine6.LineWidth = 2.0!
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 436.3196!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(2.0!, 167.0!)
        '
        'XrLabel65
        '
        Me.XrLabel65.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel65.BorderWidth = 1.0!
        Me.XrLabel65.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel65.LocationFloat = New DevExpress.Utils.PointFloat(2.083373!, 436.3196!)
        Me.XrLabel65.Name = "XrLabel65"
        Me.XrLabel65.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel65.SizeF = New System.Drawing.SizeF(49.65572!, 26.0!)
        Me.XrLabel65.StylePriority.UseBorders = False
        Me.XrLabel65.StylePriority.UseBorderWidth = False
        Me.XrLabel65.StylePriority.UseFont = False
        Me.XrLabel65.StylePriority.UsePadding = False
        Me.XrLabel65.StylePriority.UseTextAlignment = False
        Me.XrLabel65.Text = "a) R.Br."
        Me.XrLabel65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDoprinosiRadnik
        '
        Me.lblDoprinosiRadnik.LocationFloat = New DevExpress.Utils.PointFloat(610.82!, 381.1113!)
        Me.lblDoprinosiRadnik.Name = "lblDoprinosiRadnik"
        Me.lblDoprinosiRadnik.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDoprinosiRadnik.SizeF = New System.Drawing.SizeF(134.0182!, 26.0!)
        Me.lblDoprinosiRadnik.StylePriority.UseTextAlignment = False
        Me.lblDoprinosiRadnik.Text = "lblDoprinosiRadnik"
        Me.lblDoprinosiRadnik.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel64
        '
        Me.XrLabel64.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrLabel64.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel64.LocationFloat = New DevExpress.Utils.PointFloat(503.2999!, 381.1113!)
        Me.XrLabel64.Name = "XrLabel64"
        Me.XrLabel64.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel64.SizeF = New System.Drawing.SizeF(107.5196!, 26.0!)
        Me.XrLabel64.StylePriority.UseBackColor = False
        Me.XrLabel64.StylePriority.UseBorders = False
        Me.XrLabel64.Text = " "
        '
        'lblNEZR
        '
        Me.lblNEZR.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNEZR.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.NEZR_IZNOS", "{0:n2}")})
        Me.lblNEZR.LocationFloat = New DevExpress.Utils.PointFloat(610.8195!, 358.1113!)
        Me.lblNEZR.Name = "lblNEZR"
        Me.lblNEZR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNEZR.SizeF = New System.Drawing.SizeF(134.0187!, 23.0!)
        Me.lblNEZR.StylePriority.UseBorders = False
        Me.lblNEZR.StylePriority.UseTextAlignment = False
        Me.lblNEZR.Text = "lblNEZR"
        Me.lblNEZR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel62
        '
        Me.XrLabel62.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel62.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.NEZR_POSTO", "{0:n2}")})
        Me.XrLabel62.LocationFloat = New DevExpress.Utils.PointFloat(503.2999!, 358.1113!)
        Me.XrLabel62.Name = "XrLabel62"
        Me.XrLabel62.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel62.SizeF = New System.Drawing.SizeF(107.5196!, 23.0!)
        Me.XrLabel62.StylePriority.UseBorders = False
        Me.XrLabel62.StylePriority.UseTextAlignment = False
        Me.XrLabel62.Text = "XrLabel62"
        Me.XrLabel62.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblZDRR
        '
        Me.lblZDRR.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblZDRR.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.ZDRR_IZNOS", "{0:n2}")})
        Me.lblZDRR.LocationFloat = New DevExpress.Utils.PointFloat(610.82!, 335.1112!)
        Me.lblZDRR.Name = "lblZDRR"
        Me.lblZDRR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZDRR.SizeF = New System.Drawing.SizeF(134.0182!, 23.00003!)
        Me.lblZDRR.StylePriority.UseBorders = False
        Me.lblZDRR.StylePriority.UseTextAlignment = False
        Me.lblZDRR.Text = "lblZDRR"
        Me.lblZDRR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel60
        '
        Me.XrLabel60.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.ZDRR_POSTO", "{0:n2}")})
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(503.2999!, 335.1112!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(107.5197!, 23.0!)
        Me.XrLabel60.StylePriority.UseBorders = False
        Me.XrLabel60.StylePriority.UseTextAlignment = False
        Me.XrLabel60.Text = "XrLabel60"
        Me.XrLabel60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPIOR
        '
        Me.lblPIOR.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPIOR.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.PIOR_IZNOS", "{0:n2}")})
        Me.lblPIOR.LocationFloat = New DevExpress.Utils.PointFloat(610.9785!, 312.1112!)
        Me.lblPIOR.Name = "lblPIOR"
        Me.lblPIOR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPIOR.SizeF = New System.Drawing.SizeF(133.8598!, 23.0!)
        Me.lblPIOR.StylePriority.UseBorders = False
        Me.lblPIOR.StylePriority.UseTextAlignment = False
        Me.lblPIOR.Text = "lblPIOR"
        Me.lblPIOR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel58
        '
        Me.XrLabel58.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel58.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.PIOR_POSTO", "{0:n2}")})
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(503.2999!, 312.1112!)
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel58.SizeF = New System.Drawing.SizeF(107.5212!, 23.0!)
        Me.XrLabel58.StylePriority.UseBorders = False
        Me.XrLabel58.StylePriority.UseTextAlignment = False
        Me.XrLabel58.Text = "XrLabel58"
        Me.XrLabel58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel57
        '
        Me.XrLabel57.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel57.BorderWidth = 1.0!
        Me.XrLabel57.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(51.74107!, 381.1112!)
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel57.SizeF = New System.Drawing.SizeF(451.5592!, 26.0!)
        Me.XrLabel57.StylePriority.UseBorders = False
        Me.XrLabel57.StylePriority.UseBorderWidth = False
        Me.XrLabel57.StylePriority.UseFont = False
        Me.XrLabel57.StylePriority.UsePadding = False
        Me.XrLabel57.StylePriority.UseTextAlignment = False
        Me.XrLabel57.Text = "Ukupni doprinosi (16 + 17 + 18)"
        Me.XrLabel57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel56
        '
        Me.XrLabel56.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel56.BorderWidth = 1.0!
        Me.XrLabel56.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(51.74105!, 358.1112!)
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel56.SizeF = New System.Drawing.SizeF(451.5592!, 23.0!)
        Me.XrLabel56.StylePriority.UseBorders = False
        Me.XrLabel56.StylePriority.UseBorderWidth = False
        Me.XrLabel56.StylePriority.UseFont = False
        Me.XrLabel56.StylePriority.UsePadding = False
        Me.XrLabel56.StylePriority.UseTextAlignment = False
        Me.XrLabel56.Text = "Doprinosi za osiguranje od nezaposlenosti"
        Me.XrLabel56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel55
        '
        Me.XrLabel55.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel55.BorderWidth = 1.0!
        Me.XrLabel55.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(51.74105!, 335.1112!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(451.5592!, 23.0!)
        Me.XrLabel55.StylePriority.UseBorders = False
        Me.XrLabel55.StylePriority.UseBorderWidth = False
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.StylePriority.UsePadding = False
        Me.XrLabel55.StylePriority.UseTextAlignment = False
        Me.XrLabel55.Text = "Doprinosi za zdravstveno osiguranje"
        Me.XrLabel55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPIORText
        '
        Me.lblPIORText.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblPIORText.BorderWidth = 1.0!
        Me.lblPIORText.Font = New System.Drawing.Font("Tahoma", 8.0!)
    End Sub

End Class
