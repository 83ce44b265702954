Partial Class UgovorSpecifikacijaReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        lblPOREZ = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        lblPIO = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        XrLine12 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel63 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel61 = New DevExpress.XtraReports.UI.XRLabel()
        lblIzjavaDole = New DevExpress.XtraReports.UI.XRLabel()
        lblUkupnoDoprinosi = New DevExpress.XtraReports.UI.XRLabel()
        XrLine11 = New DevExpress.XtraReports.UI.XRLine()
        XrLine10 = New DevExpress.XtraReports.UI.XRLine()
        lblPOREZTotal = New DevExpress.XtraReports.UI.XRLabel()
        lblZDRTotal = New DevExpress.XtraReports.UI.XRLabel()
        lblPIOTotal = New DevExpress.XtraReports.UI.XRLabel()
        lblDIO5 = New DevExpress.XtraReports.UI.XRLabel()
        lblUkupneObavezeText = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel103 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel102 = New DevExpress.XtraReports.UI.XRLabel()
        lblPIOUkupnoText = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel98 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel99 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel96 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel97 = New DevExpress.XtraReports.UI.XRLabel()
        XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel95 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel94 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel93 = New DevExpress.XtraReports.UI.XRLabel()
        lblPOREZ2 = New DevExpress.XtraReports.UI.XRLabel()
        lblPIODOD = New DevExpress.XtraReports.UI.XRLabel()
        lblPIO2 = New DevExpress.XtraReports.UI.XRLabel()
        lblZDR2 = New DevExpress.XtraReports.UI.XRLabel()
        lblPIOF = New DevExpress.XtraReports.UI.XRLabel()
        lblDIO4 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel79 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel78 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel77 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel76 = New DevExpress.XtraReports.UI.XRLabel()
        lblPIOFText = New DevExpress.XtraReports.UI.XRLabel()
        XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel74 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel72 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel70 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel69 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel68 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel66 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel67 = New DevExpress.XtraReports.UI.XRLabel()
        XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel65 = New DevExpress.XtraReports.UI.XRLabel()
        lblZDR = New DevExpress.XtraReports.UI.XRLabel()
        lblNEZR = New DevExpress.XtraReports.UI.XRLabel()
        lblZDRR = New DevExpress.XtraReports.UI.XRLabel()
        lblPIOR = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel57 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel56 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel55 = New DevExpress.XtraReports.UI.XRLabel()
        lblPIORText = New DevExpress.XtraReports.UI.XRLabel()
        lblDIO3 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel52 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        lblDIO2 = New DevExpress.XtraReports.UI.XRLabel()
        lblGodinaDo3 = New DevExpress.XtraReports.UI.XRLabel()
        lblGodinaDo4 = New DevExpress.XtraReports.UI.XRLabel()
        lblGodinaDo1 = New DevExpress.XtraReports.UI.XRLabel()
        lblGodinaDo2 = New DevExpress.XtraReports.UI.XRLabel()
        lblGodinaOd4 = New DevExpress.XtraReports.UI.XRLabel()
        lblGodinaOd3 = New DevExpress.XtraReports.UI.XRLabel()
        lblGodinaOd2 = New DevExpress.XtraReports.UI.XRLabel()
        lblGodinaOd1 = New DevExpress.XtraReports.UI.XRLabel()
        lblMjesecDo1 = New DevExpress.XtraReports.UI.XRLabel()
        lblMjesecDo2 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        lblDanDo2 = New DevExpress.XtraReports.UI.XRLabel()
        lblMjesecOd2 = New DevExpress.XtraReports.UI.XRLabel()
        lblMjesecOd1 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        lblDanDo1 = New DevExpress.XtraReports.UI.XRLabel()
        lblJIB13 = New DevExpress.XtraReports.UI.XRLabel()
        lblJIB12 = New DevExpress.XtraReports.UI.XRLabel()
        lblJIB11 = New DevExpress.XtraReports.UI.XRLabel()
        lblJIB10 = New DevExpress.XtraReports.UI.XRLabel()
        lblJIB9 = New DevExpress.XtraReports.UI.XRLabel()
        lblJIB8 = New DevExpress.XtraReports.UI.XRLabel()
        lblJIB7 = New DevExpress.XtraReports.UI.XRLabel()
        lblJIB6 = New DevExpress.XtraReports.UI.XRLabel()
        lblJIB5 = New DevExpress.XtraReports.UI.XRLabel()
        lblJIB4 = New DevExpress.XtraReports.UI.XRLabel()
        lblJIB3 = New DevExpress.XtraReports.UI.XRLabel()
        lblJIB2 = New DevExpress.XtraReports.UI.XRLabel()
        XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        lblVrstaDjelatnosti = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        lblOpcina = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        lblAdresa = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        lblJIB1 = New DevExpress.XtraReports.UI.XRLabel()
        lblDIO1 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        lblFirma = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        PlateDataSet1 = New PlateDataSet()
        PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        lblPodNaslov = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        CType(PlateDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {lblPOREZ, XrLabel20, lblPIO, XrLabel12, XrLabel11, XrLabel10, XrLabel8, XrLabel6, XrLabel4, XrLine12, XrLabel63, XrLabel61, lblIzjavaDole, lblUkupnoDoprinosi, XrLine11, XrLine10, lblPOREZTotal, lblZDRTotal, lblPIOTotal, lblDIO5, lblUkupneObavezeText, XrLabel103, XrLabel102, lblPIOUkupnoText, XrLabel98, XrLabel99, XrLabel96, XrLabel97, XrLine9, XrLine8, XrLabel95, XrLabel94, XrLabel93, lblPOREZ2, lblPIODOD, lblPIO2, lblZDR2, lblPIOF, lblDIO4, XrLabel79, XrLabel78, XrLabel77, XrLabel76, lblPIOFText, XrLine7, XrLabel74, XrLabel72, XrLabel70, XrLabel69, XrLabel68, XrLabel66, XrLabel67, XrLine6, XrLabel65, lblZDR, lblNEZR, lblZDRR, lblPIOR, XrLabel57, XrLabel56, XrLabel55, lblPIORText, lblDIO3, XrLabel52, XrLabel51, XrLabel50, XrLabel49, XrLabel48, XrLabel46, XrLabel45, XrLine5, XrLine4, lblDIO2, lblGodinaDo3, lblGodinaDo4, lblGodinaDo1, lblGodinaDo2, lblGodinaOd4, lblGodinaOd3, lblGodinaOd2, lblGodinaOd1, lblMjesecDo1, lblMjesecDo2, XrLabel29, XrLabel27, lblDanDo2, lblMjesecOd2, lblMjesecOd1, XrLabel17, XrLabel15, lblDanDo1, lblJIB13, lblJIB12, lblJIB11, lblJIB10, lblJIB9, lblJIB8, lblJIB7, lblJIB6, lblJIB5, lblJIB4, lblJIB3, lblJIB2, XrLine3, XrLine2, XrLine1, XrLabel24, XrLabel23, lblVrstaDjelatnosti, XrLabel19, XrLabel18, lblOpcina, XrLabel16, lblAdresa, XrLabel14, lblJIB1, lblDIO1, XrLabel7, lblFirma, XrLabel9})
        Detail.HeightF = 908.7084!
        Detail.KeepTogether = True
        Detail.Name = "Detail"
        Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPOREZ
        '
        lblPOREZ.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.POREZ", "{0:n2}")})
        lblPOREZ.LocationFloat = New DevExpress.Utils.PointFloat(610.58!, 375.8613!)
        lblPOREZ.Name = "lblPOREZ"
        lblPOREZ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblPOREZ.SizeF = New System.Drawing.SizeF(134.0182!, 23.0!)
        lblPOREZ.StylePriority.UseTextAlignment = False
        lblPOREZ.Text = "lblPOREZ"
        lblPOREZ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel20
        '
        XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.OSNOVICAPOREZ", "{0:n2}")})
        XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(610.58!, 352.8613!)
        XrLabel20.Name = "XrLabel20"
        XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel20.SizeF = New System.Drawing.SizeF(134.0182!, 23.0!)
        XrLabel20.StylePriority.UseBorders = False
        XrLabel20.StylePriority.UseTextAlignment = False
        XrLabel20.Text = "XrLabel20"
        XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPIO
        '
        lblPIO.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        lblPIO.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.PIO", "{0:n2}")})
        lblPIO.LocationFloat = New DevExpress.Utils.PointFloat(610.7391!, 322.8613!)
        lblPIO.Name = "lblPIO"
        lblPIO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblPIO.SizeF = New System.Drawing.SizeF(133.8591!, 29.99979!)
        lblPIO.StylePriority.UseBorders = False
        lblPIO.StylePriority.UseTextAlignment = False
        lblPIO.Text = "lblPIO"
        lblPIO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel12
        '
        XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.Right
        XrLabel12.BorderWidth = 1.0!
        XrLabel12.Font = New Font("Tahoma", 8.0!)
        XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(51.74115!, 375.8613!)
        XrLabel12.Name = "XrLabel12"
        XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel12.SizeF = New System.Drawing.SizeF(558.8387!, 23.0!)
        XrLabel12.StylePriority.UseBorders = False
        XrLabel12.StylePriority.UseBorderWidth = False
        XrLabel12.StylePriority.UseFont = False
        XrLabel12.StylePriority.UsePadding = False
        XrLabel12.StylePriority.UseTextAlignment = False
        XrLabel12.Text = "Porez na dohodak (12 x 0.1)"
        XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel11
        '
        XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel11.BorderWidth = 1.0!
        XrLabel11.Font = New Font("Tahoma", 8.0!)
        XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(51.74113!, 352.8613!)
        XrLabel11.Name = "XrLabel11"
        XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel11.SizeF = New System.Drawing.SizeF(558.8387!, 23.0!)
        XrLabel11.StylePriority.UseBorders = False
        XrLabel11.StylePriority.UseBorderWidth = False
        XrLabel11.StylePriority.UseFont = False
        XrLabel11.StylePriority.UsePadding = False
        XrLabel11.StylePriority.UseTextAlignment = False
        XrLabel11.Text = "Osnovica za porez (9 - 10)"
        XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel10
        '
        XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel10.BorderWidth = 1.0!
        XrLabel10.Font = New Font("Tahoma", 8.0!)
        XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(51.74111!, 322.8611!)
        XrLabel10.Name = "XrLabel10"
        XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel10.SizeF = New System.Drawing.SizeF(558.9979!, 30.0!)
        XrLabel10.StylePriority.UseBorders = False
        XrLabel10.StylePriority.UseBorderWidth = False
        XrLabel10.StylePriority.UseFont = False
        XrLabel10.StylePriority.UsePadding = False
        XrLabel10.StylePriority.UseTextAlignment = False
        XrLabel10.Text = "Doprinosi na osnovicu za penzijsko-mirovinsko i invalidsko osiguranje (na teret is" & "platioca primanja) (9 x 0.06)"
        XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel8
        '
        XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Right
        XrLabel8.BorderWidth = 1.0!
        XrLabel8.Font = New Font("Tahoma", 8.0!)
        XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 375.8613!)
        XrLabel8.Name = "XrLabel8"
        XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel8.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel8.StylePriority.UseBorders = False
        XrLabel8.StylePriority.UseBorderWidth = False
        XrLabel8.StylePriority.UseFont = False
        XrLabel8.StylePriority.UsePadding = False
        XrLabel8.StylePriority.UseTextAlignment = False
        XrLabel8.Text = "13"
        XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel6.BorderWidth = 1.0!
        XrLabel6.Font = New Font("Tahoma", 8.0!)
        XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(2.083333!, 352.8613!)
        XrLabel6.Name = "XrLabel6"
        XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel6.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel6.StylePriority.UseBorders = False
        XrLabel6.StylePriority.UseBorderWidth = False
        XrLabel6.StylePriority.UseFont = False
        XrLabel6.StylePriority.UsePadding = False
        XrLabel6.StylePriority.UseTextAlignment = False
        XrLabel6.Text = "12"
        XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel4.BorderWidth = 1.0!
        XrLabel4.Font = New Font("Tahoma", 8.0!)
        XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 322.8611!)
        XrLabel4.Name = "XrLabel4"
        XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel4.SizeF = New System.Drawing.SizeF(49.65572!, 30.0!)
        XrLabel4.StylePriority.UseBorders = False
        XrLabel4.StylePriority.UseBorderWidth = False
        XrLabel4.StylePriority.UseFont = False
        XrLabel4.StylePriority.UsePadding = False
        XrLabel4.StylePriority.UseTextAlignment = False
        XrLabel4.Text = "11"
        XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine12
        '
        XrLine12.LineWidth = 2.0!
        XrLine12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 906.7084!)
        XrLine12.Name = "XrLine12"
        XrLine12.SizeF = New System.Drawing.SizeF(746.9999!, 2.0!)
        '
        'XrLabel63
        '
        XrLabel63.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        XrLabel63.Borders = DevExpress.XtraPrinting.BorderSide.Top
        XrLabel63.CanGrow = False
        XrLabel63.LocationFloat = New DevExpress.Utils.PointFloat(539.2985!, 863.9184!)
        XrLabel63.Name = "XrLabel63"
        XrLabel63.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 6, 0, 100.0!)
        XrLabel63.SizeF = New System.Drawing.SizeF(205.5395!, 42.78998!)
        XrLabel63.StylePriority.UseBorders = False
        XrLabel63.StylePriority.UsePadding = False
        XrLabel63.Text = "Datum"
        '
        'XrLabel61
        '
        XrLabel61.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        XrLabel61.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        XrLabel61.CanGrow = False
        XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(2.084128!, 863.9168!)
        XrLabel61.Name = "XrLabel61"
        XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 6, 0, 100.0!)
        XrLabel61.SizeF = New System.Drawing.SizeF(537.2144!, 42.79156!)
        XrLabel61.StylePriority.UseBorders = False
        XrLabel61.StylePriority.UsePadding = False
        XrLabel61.Text = "Potpis obveznika"
        '
        'lblIzjavaDole
        '
        lblIzjavaDole.LocationFloat = New DevExpress.Utils.PointFloat(2.084128!, 820.0836!)
        lblIzjavaDole.Name = "lblIzjavaDole"
        lblIzjavaDole.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        lblIzjavaDole.SizeF = New System.Drawing.SizeF(742.7538!, 43.83331!)
        lblIzjavaDole.StylePriority.UsePadding = False
        lblIzjavaDole.Text = "Upoznat sam sa svim sankcijama propisanim Zakonom i drugim propisima, izjavljujem da su podaci navedeni u ovoj specifikaciji uključujući sve priloge tačni, potpuni i jasni."
        '
        'lblUkupnoDoprinosi
        '
        lblUkupnoDoprinosi.Borders = DevExpress.XtraPrinting.BorderSide.None
        lblUkupnoDoprinosi.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        lblUkupnoDoprinosi.LocationFloat = New DevExpress.Utils.PointFloat(610.8196!, 728.278!)
        lblUkupnoDoprinosi.Name = "lblUkupnoDoprinosi"
        lblUkupnoDoprinosi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblUkupnoDoprinosi.SizeF = New System.Drawing.SizeF(133.6199!, 23.0!)
        lblUkupnoDoprinosi.StylePriority.UseBorders = False
        lblUkupnoDoprinosi.StylePriority.UseFont = False
        lblUkupnoDoprinosi.StylePriority.UseTextAlignment = False
        lblUkupnoDoprinosi.Text = "lblUkupnoDoprinosi"
        lblUkupnoDoprinosi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine11
        '
        XrLine11.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        XrLine11.LineWidth = 2.0!
        XrLine11.LocationFloat = New DevExpress.Utils.PointFloat(745.0!, 820.0834!)
        XrLine11.Name = "XrLine11"
        XrLine11.SizeF = New System.Drawing.SizeF(2.0!, 86.62488!)
        '
        'XrLine10
        '
        XrLine10.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        XrLine10.LineWidth = 2.0!
        XrLine10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 820.0834!)
        XrLine10.Name = "XrLine10"
        XrLine10.SizeF = New System.Drawing.SizeF(2.0!, 86.62494!)
        '
        'lblPOREZTotal
        '
        lblPOREZTotal.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        lblPOREZTotal.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        lblPOREZTotal.LocationFloat = New DevExpress.Utils.PointFloat(610.8196!, 705.278!)
        lblPOREZTotal.Name = "lblPOREZTotal"
        lblPOREZTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblPOREZTotal.SizeF = New System.Drawing.SizeF(133.6199!, 23.0!)
        lblPOREZTotal.StylePriority.UseBorders = False
        lblPOREZTotal.StylePriority.UseFont = False
        lblPOREZTotal.StylePriority.UseTextAlignment = False
        lblPOREZTotal.Text = "lblPOREZTotal"
        lblPOREZTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblZDRTotal
        '
        lblZDRTotal.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        lblZDRTotal.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        lblZDRTotal.LocationFloat = New DevExpress.Utils.PointFloat(610.8195!, 659.278!)
        lblZDRTotal.Name = "lblZDRTotal"
        lblZDRTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblZDRTotal.SizeF = New System.Drawing.SizeF(133.6199!, 23.0!)
        lblZDRTotal.StylePriority.UseBorders = False
        lblZDRTotal.StylePriority.UseFont = False
        lblZDRTotal.StylePriority.UseTextAlignment = False
        lblZDRTotal.Text = "lblZDRTotal"
        lblZDRTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPIOTotal
        '
        lblPIOTotal.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        lblPIOTotal.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        lblPIOTotal.LocationFloat = New DevExpress.Utils.PointFloat(610.8196!, 682.278!)
        lblPIOTotal.Name = "lblPIOTotal"
        lblPIOTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblPIOTotal.SizeF = New System.Drawing.SizeF(133.6199!, 23.0!)
        lblPIOTotal.StylePriority.UseBorders = False
        lblPIOTotal.StylePriority.UseFont = False
        lblPIOTotal.StylePriority.UseTextAlignment = False
        lblPIOTotal.Text = "lblPIOTotal"
        lblPIOTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDIO5
        '
        lblDIO5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        lblDIO5.BorderWidth = 2.0!
        lblDIO5.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        lblDIO5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 751.278!)
        lblDIO5.Name = "lblDIO5"
        lblDIO5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 40, 0, 100.0!)
        lblDIO5.SizeF = New System.Drawing.SizeF(747.0!, 68.80542!)
        lblDIO5.StylePriority.UseBorders = False
        lblDIO5.StylePriority.UseBorderWidth = False
        lblDIO5.StylePriority.UseFont = False
        lblDIO5.StylePriority.UsePadding = False
        lblDIO5.StylePriority.UseTextAlignment = False
        lblDIO5.Text = "Dio 5 - Izjava poslodavca / isplatioca"
        lblDIO5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblUkupneObavezeText
        '
        lblUkupneObavezeText.Borders = DevExpress.XtraPrinting.BorderSide.Right
        lblUkupneObavezeText.BorderWidth = 1.0!
        lblUkupneObavezeText.Font = New Font("Tahoma", 8.0!)
        lblUkupneObavezeText.LocationFloat = New DevExpress.Utils.PointFloat(51.82656!, 728.278!)
        lblUkupneObavezeText.Name = "lblUkupneObavezeText"
        lblUkupneObavezeText.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        lblUkupneObavezeText.SizeF = New System.Drawing.SizeF(558.9931!, 23.0!)
        lblUkupneObavezeText.StylePriority.UseBorders = False
        lblUkupneObavezeText.StylePriority.UseBorderWidth = False
        lblUkupneObavezeText.StylePriority.UseFont = False
        lblUkupneObavezeText.StylePriority.UsePadding = False
        lblUkupneObavezeText.StylePriority.UseTextAlignment = False
        lblUkupneObavezeText.Text = "Ukupne obaveze (19 + 20 + 21)"
        lblUkupneObavezeText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel103
        '
        XrLabel103.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel103.BorderWidth = 1.0!
        XrLabel103.Font = New Font("Tahoma", 8.0!)
        XrLabel103.LocationFloat = New DevExpress.Utils.PointFloat(51.82656!, 705.278!)
        XrLabel103.Name = "XrLabel103"
        XrLabel103.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel103.SizeF = New System.Drawing.SizeF(558.7533!, 23.0!)
        XrLabel103.StylePriority.UseBorders = False
        XrLabel103.StylePriority.UseBorderWidth = False
        XrLabel103.StylePriority.UseFont = False
        XrLabel103.StylePriority.UsePadding = False
        XrLabel103.StylePriority.UseTextAlignment = False
        XrLabel103.Text = "Porez na dohodak (13 + 18)"
        XrLabel103.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel102
        '
        XrLabel102.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel102.BorderWidth = 1.0!
        XrLabel102.Font = New Font("Tahoma", 8.0!)
        XrLabel102.LocationFloat = New DevExpress.Utils.PointFloat(51.74112!, 682.278!)
        XrLabel102.Name = "XrLabel102"
        XrLabel102.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel102.SizeF = New System.Drawing.SizeF(558.8387!, 23.0!)
        XrLabel102.StylePriority.UseBorders = False
        XrLabel102.StylePriority.UseBorderWidth = False
        XrLabel102.StylePriority.UseFont = False
        XrLabel102.StylePriority.UsePadding = False
        XrLabel102.StylePriority.UseTextAlignment = False
        XrLabel102.Text = "Doprinosi za penzijsko-mirovinsko i invalidsko osiguranje (11 + 16)"
        XrLabel102.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPIOUkupnoText
        '
        lblPIOUkupnoText.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblPIOUkupnoText.BorderWidth = 1.0!
        lblPIOUkupnoText.Font = New Font("Tahoma", 8.0!)
        lblPIOUkupnoText.LocationFloat = New DevExpress.Utils.PointFloat(51.74112!, 659.2779!)
        lblPIOUkupnoText.Name = "lblPIOUkupnoText"
        lblPIOUkupnoText.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        lblPIOUkupnoText.SizeF = New System.Drawing.SizeF(558.8387!, 23.0!)
        lblPIOUkupnoText.StylePriority.UseBorders = False
        lblPIOUkupnoText.StylePriority.UseBorderWidth = False
        lblPIOUkupnoText.StylePriority.UseFont = False
        lblPIOUkupnoText.StylePriority.UsePadding = False
        lblPIOUkupnoText.StylePriority.UseTextAlignment = False
        lblPIOUkupnoText.Text = "Doprinosi za zdravstveno osiguranje (10 + 15)"
        lblPIOUkupnoText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel98
        '
        XrLabel98.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel98.BorderWidth = 1.0!
        XrLabel98.Font = New Font("Tahoma", 8.0!)
        XrLabel98.LocationFloat = New DevExpress.Utils.PointFloat(2.083333!, 705.2779!)
        XrLabel98.Name = "XrLabel98"
        XrLabel98.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel98.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel98.StylePriority.UseBorders = False
        XrLabel98.StylePriority.UseBorderWidth = False
        XrLabel98.StylePriority.UseFont = False
        XrLabel98.StylePriority.UsePadding = False
        XrLabel98.StylePriority.UseTextAlignment = False
        XrLabel98.Text = "21"
        XrLabel98.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel99
        '
        XrLabel99.Borders = DevExpress.XtraPrinting.BorderSide.Right
        XrLabel99.BorderWidth = 1.0!
        XrLabel99.Font = New Font("Tahoma", 8.0!)
        XrLabel99.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 728.2779!)
        XrLabel99.Name = "XrLabel99"
        XrLabel99.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel99.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel99.StylePriority.UseBorders = False
        XrLabel99.StylePriority.UseBorderWidth = False
        XrLabel99.StylePriority.UseFont = False
        XrLabel99.StylePriority.UsePadding = False
        XrLabel99.StylePriority.UseTextAlignment = False
        XrLabel99.Text = "22"
        XrLabel99.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel96
        '
        XrLabel96.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel96.BorderWidth = 1.0!
        XrLabel96.Font = New Font("Tahoma", 8.0!)
        XrLabel96.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 659.2779!)
        XrLabel96.Name = "XrLabel96"
        XrLabel96.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel96.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel96.StylePriority.UseBorders = False
        XrLabel96.StylePriority.UseBorderWidth = False
        XrLabel96.StylePriority.UseFont = False
        XrLabel96.StylePriority.UsePadding = False
        XrLabel96.StylePriority.UseTextAlignment = False
        XrLabel96.Text = "19"
        XrLabel96.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel97
        '
        XrLabel97.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel97.BorderWidth = 1.0!
        XrLabel97.Font = New Font("Tahoma", 8.0!)
        XrLabel97.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 682.2779!)
        XrLabel97.Name = "XrLabel97"
        XrLabel97.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel97.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel97.StylePriority.UseBorders = False
        XrLabel97.StylePriority.UseBorderWidth = False
        XrLabel97.StylePriority.UseFont = False
        XrLabel97.StylePriority.UsePadding = False
        XrLabel97.StylePriority.UseTextAlignment = False
        XrLabel97.Text = "20"
        XrLabel97.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine9
        '
        XrLine9.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        XrLine9.LineWidth = 2.0!
        XrLine9.LocationFloat = New DevExpress.Utils.PointFloat(744.76!, 633.278!)
        XrLine9.Name = "XrLine9"
        XrLine9.SizeF = New System.Drawing.SizeF(2.083313!, 118.0!)
        '
        'XrLine8
        '
        XrLine8.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        XrLine8.LineWidth = 2.0!
        XrLine8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 633.278!)
        XrLine8.Name = "XrLine8"
        XrLine8.SizeF = New System.Drawing.SizeF(2.0!, 118.0!)
        '
        'XrLabel95
        '
        XrLabel95.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel95.BorderWidth = 1.0!
        XrLabel95.Font = New Font("Tahoma", 8.0!)
        XrLabel95.LocationFloat = New DevExpress.Utils.PointFloat(610.8196!, 633.278!)
        XrLabel95.Name = "XrLabel95"
        XrLabel95.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel95.SizeF = New System.Drawing.SizeF(133.6199!, 26.0!)
        XrLabel95.StylePriority.UseBorders = False
        XrLabel95.StylePriority.UseBorderWidth = False
        XrLabel95.StylePriority.UseFont = False
        XrLabel95.StylePriority.UsePadding = False
        XrLabel95.StylePriority.UseTextAlignment = False
        XrLabel95.Text = "c) Iznos"
        XrLabel95.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel94
        '
        XrLabel94.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel94.BorderWidth = 1.0!
        XrLabel94.Font = New Font("Tahoma", 8.0!)
        XrLabel94.LocationFloat = New DevExpress.Utils.PointFloat(51.74112!, 633.278!)
        XrLabel94.Name = "XrLabel94"
        XrLabel94.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel94.SizeF = New System.Drawing.SizeF(558.8387!, 26.0!)
        XrLabel94.StylePriority.UseBorders = False
        XrLabel94.StylePriority.UseBorderWidth = False
        XrLabel94.StylePriority.UseFont = False
        XrLabel94.StylePriority.UsePadding = False
        XrLabel94.StylePriority.UseTextAlignment = False
        XrLabel94.Text = "b) Opis"
        XrLabel94.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel93
        '
        XrLabel93.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel93.BorderWidth = 1.0!
        XrLabel93.Font = New Font("Tahoma", 8.0!)
        XrLabel93.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 633.278!)
        XrLabel93.Name = "XrLabel93"
        XrLabel93.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel93.SizeF = New System.Drawing.SizeF(49.65572!, 26.0!)
        XrLabel93.StylePriority.UseBorders = False
        XrLabel93.StylePriority.UseBorderWidth = False
        XrLabel93.StylePriority.UseFont = False
        XrLabel93.StylePriority.UsePadding = False
        XrLabel93.StylePriority.UseTextAlignment = False
        XrLabel93.Text = "a) R.Br."
        XrLabel93.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPOREZ2
        '
        lblPOREZ2.Borders = DevExpress.XtraPrinting.BorderSide.None
        lblPOREZ2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.POREZ2", "{0:n2}")})
        lblPOREZ2.LocationFloat = New DevExpress.Utils.PointFloat(610.8147!, 566.528!)
        lblPOREZ2.Name = "lblPOREZ2"
        lblPOREZ2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblPOREZ2.SizeF = New System.Drawing.SizeF(133.9382!, 23.0!)
        lblPOREZ2.StylePriority.UseBorders = False
        lblPOREZ2.StylePriority.UseTextAlignment = False
        lblPOREZ2.Text = "lblPOREZ2"
        lblPOREZ2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPIODOD
        '
        lblPIODOD.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        lblPIODOD.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.OSNOVICAPOREZ2", "{0:n2}")})
        lblPIODOD.LocationFloat = New DevExpress.Utils.PointFloat(610.5798!, 543.5281!)
        lblPIODOD.Name = "lblPIODOD"
        lblPIODOD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblPIODOD.SizeF = New System.Drawing.SizeF(133.8597!, 22.99991!)
        lblPIODOD.StylePriority.UseBorders = False
        lblPIODOD.StylePriority.UseTextAlignment = False
        lblPIODOD.Text = "lblPIODOD"
        lblPIODOD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPIO2
        '
        lblPIO2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        lblPIO2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.PIO2", "{0:n2}")})
        lblPIO2.LocationFloat = New DevExpress.Utils.PointFloat(610.8147!, 513.5281!)
        lblPIO2.Name = "lblPIO2"
        lblPIO2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblPIO2.SizeF = New System.Drawing.SizeF(133.8597!, 30.00006!)
        lblPIO2.StylePriority.UseBorders = False
        lblPIO2.StylePriority.UseTextAlignment = False
        lblPIO2.Text = "lblPIO2"
        lblPIO2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblZDR2
        '
        lblZDR2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        lblZDR2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.ZDR2", "{0:n2}")})
        lblZDR2.LocationFloat = New DevExpress.Utils.PointFloat(610.8147!, 490.528!)
        lblZDR2.Name = "lblZDR2"
        lblZDR2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblZDR2.SizeF = New System.Drawing.SizeF(133.9382!, 23.0!)
        lblZDR2.StylePriority.UseBorders = False
        lblZDR2.StylePriority.UseTextAlignment = False
        lblZDR2.Text = "lblZDR2"
        lblZDR2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPIOF
        '
        lblPIOF.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        lblPIOF.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.OSNOVICA2", "{0:n2}")})
        lblPIOF.LocationFloat = New DevExpress.Utils.PointFloat(610.8147!, 467.5279!)
        lblPIOF.Name = "lblPIOF"
        lblPIOF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblPIOF.SizeF = New System.Drawing.SizeF(133.9382!, 23.0!)
        lblPIOF.StylePriority.UseBorders = False
        lblPIOF.StylePriority.UseTextAlignment = False
        lblPIOF.Text = "lblPIOF"
        lblPIOF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDIO4
        '
        lblDIO4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        lblDIO4.BorderWidth = 2.0!
        lblDIO4.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        lblDIO4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 589.528!)
        lblDIO4.Name = "lblDIO4"
        lblDIO4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 15, 0, 100.0!)
        lblDIO4.SizeF = New System.Drawing.SizeF(746.9999!, 43.74994!)
        lblDIO4.StylePriority.UseBorders = False
        lblDIO4.StylePriority.UseBorderWidth = False
        lblDIO4.StylePriority.UseFont = False
        lblDIO4.StylePriority.UsePadding = False
        lblDIO4.StylePriority.UseTextAlignment = False
        lblDIO4.Text = "Dio 4 - Podaci o obavezama"
        lblDIO4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel79
        '
        XrLabel79.Borders = DevExpress.XtraPrinting.BorderSide.Right
        XrLabel79.BorderWidth = 1.0!
        XrLabel79.Font = New Font("Tahoma", 8.0!)
        XrLabel79.LocationFloat = New DevExpress.Utils.PointFloat(51.82656!, 566.528!)
        XrLabel79.Name = "XrLabel79"
        XrLabel79.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel79.SizeF = New System.Drawing.SizeF(558.7533!, 23.0!)
        XrLabel79.StylePriority.UseBorders = False
        XrLabel79.StylePriority.UseBorderWidth = False
        XrLabel79.StylePriority.UseFont = False
        XrLabel79.StylePriority.UsePadding = False
        XrLabel79.StylePriority.UseTextAlignment = False
        XrLabel79.Text = "Porez na dohodak (17 x 0.1)"
        XrLabel79.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel78
        '
        XrLabel78.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel78.BorderWidth = 1.0!
        XrLabel78.Font = New Font("Tahoma", 8.0!)
        XrLabel78.LocationFloat = New DevExpress.Utils.PointFloat(51.82656!, 543.528!)
        XrLabel78.Name = "XrLabel78"
        XrLabel78.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel78.SizeF = New System.Drawing.SizeF(558.7533!, 23.0!)
        XrLabel78.StylePriority.UseBorders = False
        XrLabel78.StylePriority.UseBorderWidth = False
        XrLabel78.StylePriority.UseFont = False
        XrLabel78.StylePriority.UsePadding = False
        XrLabel78.StylePriority.UseTextAlignment = False
        XrLabel78.Text = "Osnovica za porez (14 - 15)"
        XrLabel78.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel77
        '
        XrLabel77.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel77.BorderWidth = 1.0!
        XrLabel77.Font = New Font("Tahoma", 8.0!)
        XrLabel77.LocationFloat = New DevExpress.Utils.PointFloat(51.74115!, 513.528!)
        XrLabel77.Name = "XrLabel77"
        XrLabel77.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel77.SizeF = New System.Drawing.SizeF(558.8387!, 30.0!)
        XrLabel77.StylePriority.UseBorders = False
        XrLabel77.StylePriority.UseBorderWidth = False
        XrLabel77.StylePriority.UseFont = False
        XrLabel77.StylePriority.UsePadding = False
        XrLabel77.StylePriority.UseTextAlignment = False
        XrLabel77.Text = "Doprinosi na osnovicu za penzijsko-mirovinsko i invalidsko osiguranje (na teret i" & "splatioca primanja) (14 x 0.06)"
        XrLabel77.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel76
        '
        XrLabel76.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel76.BorderWidth = 1.0!
        XrLabel76.Font = New Font("Tahoma", 8.0!)
        XrLabel76.LocationFloat = New DevExpress.Utils.PointFloat(51.74115!, 490.528!)
        XrLabel76.Name = "XrLabel76"
        XrLabel76.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel76.SizeF = New System.Drawing.SizeF(558.8387!, 22.99997!)
        XrLabel76.StylePriority.UseBorders = False
        XrLabel76.StylePriority.UseBorderWidth = False
        XrLabel76.StylePriority.UseFont = False
        XrLabel76.StylePriority.UsePadding = False
        XrLabel76.StylePriority.UseTextAlignment = False
        XrLabel76.Text = "Doprinosi iz osnovice za zdravstveno osiguranje (na teret osiguranika) (14 x 0.04" & ")"
        XrLabel76.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPIOFText
        '
        lblPIOFText.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblPIOFText.BorderWidth = 1.0!
        lblPIOFText.Font = New Font("Tahoma", 8.0!)
        lblPIOFText.LocationFloat = New DevExpress.Utils.PointFloat(51.74115!, 467.5279!)
        lblPIOFText.Name = "lblPIOFText"
        lblPIOFText.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        lblPIOFText.SizeF = New System.Drawing.SizeF(558.8387!, 23.0!)
        lblPIOFText.StylePriority.UseBorders = False
        lblPIOFText.StylePriority.UseBorderWidth = False
        lblPIOFText.StylePriority.UseFont = False
        lblPIOFText.StylePriority.UsePadding = False
        lblPIOFText.StylePriority.UseTextAlignment = False
        lblPIOFText.Text = "Dohodak"
        lblPIOFText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine7
        '
        XrLine7.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        XrLine7.LineWidth = 2.0!
        XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(744.76!, 441.528!)
        XrLine7.Name = "XrLine7"
        XrLine7.SizeF = New System.Drawing.SizeF(2.0!, 147.9999!)
        '
        'XrLabel74
        '
        XrLabel74.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel74.BorderWidth = 1.0!
        XrLabel74.Font = New Font("Tahoma", 8.0!)
        XrLabel74.LocationFloat = New DevExpress.Utils.PointFloat(610.8147!, 441.528!)
        XrLabel74.Name = "XrLabel74"
        XrLabel74.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel74.SizeF = New System.Drawing.SizeF(133.9382!, 26.0!)
        XrLabel74.StylePriority.UseBorders = False
        XrLabel74.StylePriority.UseBorderWidth = False
        XrLabel74.StylePriority.UseFont = False
        XrLabel74.StylePriority.UsePadding = False
        XrLabel74.StylePriority.UseTextAlignment = False
        XrLabel74.Text = "c) Iznos"
        XrLabel74.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel72
        '
        XrLabel72.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel72.BorderWidth = 1.0!
        XrLabel72.Font = New Font("Tahoma", 8.0!)
        XrLabel72.LocationFloat = New DevExpress.Utils.PointFloat(51.74115!, 441.528!)
        XrLabel72.Name = "XrLabel72"
        XrLabel72.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel72.SizeF = New System.Drawing.SizeF(558.8387!, 26.0!)
        XrLabel72.StylePriority.UseBorders = False
        XrLabel72.StylePriority.UseBorderWidth = False
        XrLabel72.StylePriority.UseFont = False
        XrLabel72.StylePriority.UsePadding = False
        XrLabel72.StylePriority.UseTextAlignment = False
        XrLabel72.Text = "b) Opis"
        XrLabel72.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel70
        '
        XrLabel70.Borders = DevExpress.XtraPrinting.BorderSide.Right
        XrLabel70.BorderWidth = 1.0!
        XrLabel70.Font = New Font("Tahoma", 8.0!)
        XrLabel70.LocationFloat = New DevExpress.Utils.PointFloat(2.084128!, 566.528!)
        XrLabel70.Name = "XrLabel70"
        XrLabel70.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel70.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel70.StylePriority.UseBorders = False
        XrLabel70.StylePriority.UseBorderWidth = False
        XrLabel70.StylePriority.UseFont = False
        XrLabel70.StylePriority.UsePadding = False
        XrLabel70.StylePriority.UseTextAlignment = False
        XrLabel70.Text = "18"
        XrLabel70.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel69
        '
        XrLabel69.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel69.BorderWidth = 1.0!
        XrLabel69.Font = New Font("Tahoma", 8.0!)
        XrLabel69.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 543.528!)
        XrLabel69.Name = "XrLabel69"
        XrLabel69.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel69.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel69.StylePriority.UseBorders = False
        XrLabel69.StylePriority.UseBorderWidth = False
        XrLabel69.StylePriority.UseFont = False
        XrLabel69.StylePriority.UsePadding = False
        XrLabel69.StylePriority.UseTextAlignment = False
        XrLabel69.Text = "17"
        XrLabel69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel68
        '
        XrLabel68.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel68.BorderWidth = 1.0!
        XrLabel68.Font = New Font("Tahoma", 8.0!)
        XrLabel68.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 513.528!)
        XrLabel68.Name = "XrLabel68"
        XrLabel68.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel68.SizeF = New System.Drawing.SizeF(49.65572!, 30.0!)
        XrLabel68.StylePriority.UseBorders = False
        XrLabel68.StylePriority.UseBorderWidth = False
        XrLabel68.StylePriority.UseFont = False
        XrLabel68.StylePriority.UsePadding = False
        XrLabel68.StylePriority.UseTextAlignment = False
        XrLabel68.Text = "16"
        XrLabel68.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel66
        '
        XrLabel66.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel66.BorderWidth = 1.0!
        XrLabel66.Font = New Font("Tahoma", 8.0!)
        XrLabel66.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 467.5279!)
        XrLabel66.Name = "XrLabel66"
        XrLabel66.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel66.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel66.StylePriority.UseBorders = False
        XrLabel66.StylePriority.UseBorderWidth = False
        XrLabel66.StylePriority.UseFont = False
        XrLabel66.StylePriority.UsePadding = False
        XrLabel66.StylePriority.UseTextAlignment = False
        XrLabel66.Text = "14"
        XrLabel66.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel67
        '
        XrLabel67.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel67.BorderWidth = 1.0!
        XrLabel67.Font = New Font("Tahoma", 8.0!)
        XrLabel67.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 490.528!)
        XrLabel67.Name = "XrLabel67"
        XrLabel67.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel67.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel67.StylePriority.UseBorders = False
        XrLabel67.StylePriority.UseBorderWidth = False
        XrLabel67.StylePriority.UseFont = False
        XrLabel67.StylePriority.UsePadding = False
        XrLabel67.StylePriority.UseTextAlignment = False
        XrLabel67.Text = "15"
        XrLabel67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine6
        '
        XrLine6.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        XrLine6.LineWidth = 2.0!
        XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 441.528!)
        XrLine6.Name = "XrLine6"
        XrLine6.SizeF = New System.Drawing.SizeF(2.0!, 148.0!)
        '
        'XrLabel65
        '
        XrLabel65.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel65.BorderWidth = 1.0!
        XrLabel65.Font = New Font("Tahoma", 8.0!)
        XrLabel65.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 441.528!)
        XrLabel65.Name = "XrLabel65"
        XrLabel65.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel65.SizeF = New System.Drawing.SizeF(49.65572!, 26.0!)
        XrLabel65.StylePriority.UseBorders = False
        XrLabel65.StylePriority.UseBorderWidth = False
        XrLabel65.StylePriority.UseFont = False
        XrLabel65.StylePriority.UsePadding = False
        XrLabel65.StylePriority.UseTextAlignment = False
        XrLabel65.Text = "a) R.Br."
        XrLabel65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblZDR
        '
        lblZDR.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        lblZDR.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.ZDR", "{0:n2}")})
        lblZDR.LocationFloat = New DevExpress.Utils.PointFloat(610.58!, 299.8613!)
        lblZDR.Name = "lblZDR"
        lblZDR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblZDR.SizeF = New System.Drawing.SizeF(134.0182!, 23.0!)
        lblZDR.StylePriority.UseBorders = False
        lblZDR.StylePriority.UseTextAlignment = False
        lblZDR.Text = "lblZDR"
        lblZDR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNEZR
        '
        lblNEZR.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        lblNEZR.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.OSNOVICA", "{0:n2}")})
        lblNEZR.LocationFloat = New DevExpress.Utils.PointFloat(610.5801!, 276.8613!)
        lblNEZR.Name = "lblNEZR"
        lblNEZR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblNEZR.SizeF = New System.Drawing.SizeF(134.0187!, 23.0!)
        lblNEZR.StylePriority.UseBorders = False
        lblNEZR.StylePriority.UseTextAlignment = False
        lblNEZR.Text = "lblNEZR"
        lblNEZR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblZDRR
        '
        lblZDRR.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        lblZDRR.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.OLAKSICA", "{0:n2}")})
        lblZDRR.LocationFloat = New DevExpress.Utils.PointFloat(610.5806!, 253.8612!)
        lblZDRR.Name = "lblZDRR"
        lblZDRR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblZDRR.SizeF = New System.Drawing.SizeF(134.0182!, 23.00003!)
        lblZDRR.StylePriority.UseBorders = False
        lblZDRR.StylePriority.UseTextAlignment = False
        lblZDRR.Text = "lblZDRR"
        lblZDRR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPIOR
        '
        lblPIOR.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        lblPIOR.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UgovorOD.BRUTO", "{0:n2}")})
        lblPIOR.LocationFloat = New DevExpress.Utils.PointFloat(610.739!, 230.8612!)
        lblPIOR.Name = "lblPIOR"
        lblPIOR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblPIOR.SizeF = New System.Drawing.SizeF(133.8598!, 23.0!)
        lblPIOR.StylePriority.UseBorders = False
        lblPIOR.StylePriority.UseTextAlignment = False
        lblPIOR.Text = "lblPIOR"
        lblPIOR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel57
        '
        XrLabel57.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel57.BorderWidth = 1.0!
        XrLabel57.Font = New Font("Tahoma", 8.0!)
        XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(51.74111!, 299.8612!)
        XrLabel57.Name = "XrLabel57"
        XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel57.SizeF = New System.Drawing.SizeF(558.8389!, 23.0!)
        XrLabel57.StylePriority.UseBorders = False
        XrLabel57.StylePriority.UseBorderWidth = False
        XrLabel57.StylePriority.UseFont = False
        XrLabel57.StylePriority.UsePadding = False
        XrLabel57.StylePriority.UseTextAlignment = False
        XrLabel57.Text = "Doprinosi iz osnovice za zdravstveno osiguranje (na teret osiguranika) (9 x 0.04)"
        XrLabel57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel56
        '
        XrLabel56.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel56.BorderWidth = 1.0!
        XrLabel56.Font = New Font("Tahoma", 8.0!)
        XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(51.74111!, 276.8612!)
        XrLabel56.Name = "XrLabel56"
        XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel56.SizeF = New System.Drawing.SizeF(558.8389!, 23.0!)
        XrLabel56.StylePriority.UseBorders = False
        XrLabel56.StylePriority.UseBorderWidth = False
        XrLabel56.StylePriority.UseFont = False
        XrLabel56.StylePriority.UsePadding = False
        XrLabel56.StylePriority.UseTextAlignment = False
        XrLabel56.Text = "Dohodak (7 - 8)"
        XrLabel56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel55
        '
        XrLabel55.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel55.BorderWidth = 1.0!
        XrLabel55.Font = New Font("Tahoma", 8.0!)
        XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(51.74111!, 253.8612!)
        XrLabel55.Name = "XrLabel55"
        XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel55.SizeF = New System.Drawing.SizeF(558.8395!, 23.0!)
        XrLabel55.StylePriority.UseBorders = False
        XrLabel55.StylePriority.UseBorderWidth = False
        XrLabel55.StylePriority.UseFont = False
        XrLabel55.StylePriority.UsePadding = False
        XrLabel55.StylePriority.UseTextAlignment = False
        XrLabel55.Text = "Rashodi"
        XrLabel55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPIORText
        '
        lblPIORText.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblPIORText.BorderWidth = 1.0!
        lblPIORText.Font = New Font("Tahoma", 8.0!)
        lblPIORText.LocationFloat = New DevExpress.Utils.PointFloat(51.74111!, 230.8612!)
        lblPIORText.Name = "lblPIORText"
        lblPIORText.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        lblPIORText.SizeF = New System.Drawing.SizeF(558.8395!, 23.0!)
        lblPIORText.StylePriority.UseBorders = False
        lblPIORText.StylePriority.UseBorderWidth = False
        lblPIORText.StylePriority.UseFont = False
        lblPIORText.StylePriority.UsePadding = False
        lblPIORText.StylePriority.UseTextAlignment = False
        lblPIORText.Text = "Prihodi"
        lblPIORText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDIO3
        '
        lblDIO3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        lblDIO3.BorderWidth = 2.0!
        lblDIO3.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        lblDIO3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 398.8614!)
        lblDIO3.Name = "lblDIO3"
        lblDIO3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 10, 0, 100.0!)
        lblDIO3.SizeF = New System.Drawing.SizeF(746.9999!, 42.66663!)
        lblDIO3.StylePriority.UseBorders = False
        lblDIO3.StylePriority.UseBorderWidth = False
        lblDIO3.StylePriority.UseFont = False
        lblDIO3.StylePriority.UsePadding = False
        lblDIO3.StylePriority.UseTextAlignment = False
        lblDIO3.Text = "Dio 3 - Podaci o prihodima, porezu i doprinosima za druge samostalne djelatnosti"
        lblDIO3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel52
        '
        XrLabel52.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel52.BorderWidth = 1.0!
        XrLabel52.Font = New Font("Tahoma", 8.0!)
        XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 299.8611!)
        XrLabel52.Name = "XrLabel52"
        XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel52.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel52.StylePriority.UseBorders = False
        XrLabel52.StylePriority.UseBorderWidth = False
        XrLabel52.StylePriority.UseFont = False
        XrLabel52.StylePriority.UsePadding = False
        XrLabel52.StylePriority.UseTextAlignment = False
        XrLabel52.Text = "10"
        XrLabel52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel51
        '
        XrLabel51.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel51.BorderWidth = 1.0!
        XrLabel51.Font = New Font("Tahoma", 8.0!)
        XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(2.079995!, 276.8612!)
        XrLabel51.Name = "XrLabel51"
        XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel51.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel51.StylePriority.UseBorders = False
        XrLabel51.StylePriority.UseBorderWidth = False
        XrLabel51.StylePriority.UseFont = False
        XrLabel51.StylePriority.UsePadding = False
        XrLabel51.StylePriority.UseTextAlignment = False
        XrLabel51.Text = "9"
        XrLabel51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel50
        '
        XrLabel50.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel50.BorderWidth = 1.0!
        XrLabel50.Font = New Font("Tahoma", 8.0!)
        XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 253.8612!)
        XrLabel50.Name = "XrLabel50"
        XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel50.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel50.StylePriority.UseBorders = False
        XrLabel50.StylePriority.UseBorderWidth = False
        XrLabel50.StylePriority.UseFont = False
        XrLabel50.StylePriority.UsePadding = False
        XrLabel50.StylePriority.UseTextAlignment = False
        XrLabel50.Text = "8"
        XrLabel50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel49
        '
        XrLabel49.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel49.BorderWidth = 1.0!
        XrLabel49.Font = New Font("Tahoma", 8.0!)
        XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(2.084128!, 230.8612!)
        XrLabel49.Name = "XrLabel49"
        XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel49.SizeF = New System.Drawing.SizeF(49.65572!, 23.0!)
        XrLabel49.StylePriority.UseBorders = False
        XrLabel49.StylePriority.UseBorderWidth = False
        XrLabel49.StylePriority.UseFont = False
        XrLabel49.StylePriority.UsePadding = False
        XrLabel49.StylePriority.UseTextAlignment = False
        XrLabel49.Text = "7"
        XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel48
        '
        XrLabel48.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel48.BorderWidth = 1.0!
        XrLabel48.Font = New Font("Tahoma", 8.0!)
        XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(610.739!, 204.8612!)
        XrLabel48.Name = "XrLabel48"
        XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel48.SizeF = New System.Drawing.SizeF(134.0207!, 26.0!)
        XrLabel48.StylePriority.UseBorders = False
        XrLabel48.StylePriority.UseBorderWidth = False
        XrLabel48.StylePriority.UseFont = False
        XrLabel48.StylePriority.UsePadding = False
        XrLabel48.StylePriority.UseTextAlignment = False
        XrLabel48.Text = "c) Iznos"
        XrLabel48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel46
        '
        XrLabel46.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel46.BorderWidth = 1.0!
        XrLabel46.Font = New Font("Tahoma", 8.0!)
        XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(51.74115!, 204.8612!)
        XrLabel46.Name = "XrLabel46"
        XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel46.SizeF = New System.Drawing.SizeF(558.9979!, 26.0!)
        XrLabel46.StylePriority.UseBorders = False
        XrLabel46.StylePriority.UseBorderWidth = False
        XrLabel46.StylePriority.UseFont = False
        XrLabel46.StylePriority.UsePadding = False
        XrLabel46.StylePriority.UseTextAlignment = False
        XrLabel46.Text = "b) Opis"
        XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel45
        '
        XrLabel45.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel45.BorderWidth = 1.0!
        XrLabel45.Font = New Font("Tahoma", 8.0!)
        XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(2.08!, 204.8612!)
        XrLabel45.Name = "XrLabel45"
        XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel45.SizeF = New System.Drawing.SizeF(49.65572!, 26.0!)
        XrLabel45.StylePriority.UseBorders = False
        XrLabel45.StylePriority.UseBorderWidth = False
        XrLabel45.StylePriority.UseFont = False
        XrLabel45.StylePriority.UsePadding = False
        XrLabel45.StylePriority.UseTextAlignment = False
        XrLabel45.Text = "a) R.Br."
        XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine5
        '
        XrLine5.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        XrLine5.LineWidth = 2.0!
        XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(744.76!, 204.8612!)
        XrLine5.Name = "XrLine5"
        XrLine5.SizeF = New System.Drawing.SizeF(2.0!, 194.0002!)
        '
        'XrLine4
        '
        XrLine4.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        XrLine4.LineWidth = 2.0!
        XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 204.8612!)
        XrLine4.Name = "XrLine4"
        XrLine4.SizeF = New System.Drawing.SizeF(2.0!, 194.0001!)
        '
        'lblDIO2
        '
        lblDIO2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        lblDIO2.BorderWidth = 2.0!
        lblDIO2.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        lblDIO2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 132.9513!)
        lblDIO2.Name = "lblDIO2"
        lblDIO2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 40, 0, 100.0!)
        lblDIO2.SizeF = New System.Drawing.SizeF(746.9999!, 71.90996!)
        lblDIO2.StylePriority.UseBorders = False
        lblDIO2.StylePriority.UseBorderWidth = False
        lblDIO2.StylePriority.UseFont = False
        lblDIO2.StylePriority.UsePadding = False
        lblDIO2.StylePriority.UseTextAlignment = False
        lblDIO2.Text = "Dio 2 - Podaci o prihodima, porezu i doprinosima za povremene samostalne djelatno" & "sti"
        lblDIO2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaDo3
        '
        lblGodinaDo3.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblGodinaDo3.BorderWidth = 1.0!
        lblGodinaDo3.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblGodinaDo3.LocationFloat = New DevExpress.Utils.PointFloat(682.8196!, 107.0!)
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
        'lblGodinaDo4
        '
        lblGodinaDo4.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblGodinaDo4.BorderWidth = 1.0!
        lblGodinaDo4.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblGodinaDo4.LocationFloat = New DevExpress.Utils.PointFloat(700.8195!, 107.0!)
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
        'lblGodinaDo1
        '
        lblGodinaDo1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblGodinaDo1.BorderWidth = 1.0!
        lblGodinaDo1.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblGodinaDo1.LocationFloat = New DevExpress.Utils.PointFloat(646.8195!, 107.0!)
        lblGodinaDo1.Name = "lblGodinaDo1"
        lblGodinaDo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblGodinaDo1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblGodinaDo1.StylePriority.UseBorders = False
        lblGodinaDo1.StylePriority.UseBorderWidth = False
        lblGodinaDo1.StylePriority.UseFont = False
        lblGodinaDo1.StylePriority.UseTextAlignment = False
        lblGodinaDo1.Text = "8"
        lblGodinaDo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaDo2
        '
        lblGodinaDo2.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblGodinaDo2.BorderWidth = 1.0!
        lblGodinaDo2.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblGodinaDo2.LocationFloat = New DevExpress.Utils.PointFloat(664.8195!, 107.0!)
        lblGodinaDo2.Name = "lblGodinaDo2"
        lblGodinaDo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblGodinaDo2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblGodinaDo2.StylePriority.UseBorders = False
        lblGodinaDo2.StylePriority.UseBorderWidth = False
        lblGodinaDo2.StylePriority.UseFont = False
        lblGodinaDo2.StylePriority.UseTextAlignment = False
        lblGodinaDo2.Text = "8"
        lblGodinaDo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd4
        '
        lblGodinaOd4.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblGodinaOd4.BorderWidth = 1.0!
        lblGodinaOd4.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblGodinaOd4.LocationFloat = New DevExpress.Utils.PointFloat(700.8196!, 85.0!)
        lblGodinaOd4.Name = "lblGodinaOd4"
        lblGodinaOd4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblGodinaOd4.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblGodinaOd4.StylePriority.UseBorders = False
        lblGodinaOd4.StylePriority.UseBorderWidth = False
        lblGodinaOd4.StylePriority.UseFont = False
        lblGodinaOd4.StylePriority.UseTextAlignment = False
        lblGodinaOd4.Text = "8"
        lblGodinaOd4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd3
        '
        lblGodinaOd3.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblGodinaOd3.BorderWidth = 1.0!
        lblGodinaOd3.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblGodinaOd3.LocationFloat = New DevExpress.Utils.PointFloat(682.8196!, 85.0!)
        lblGodinaOd3.Name = "lblGodinaOd3"
        lblGodinaOd3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblGodinaOd3.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblGodinaOd3.StylePriority.UseBorders = False
        lblGodinaOd3.StylePriority.UseBorderWidth = False
        lblGodinaOd3.StylePriority.UseFont = False
        lblGodinaOd3.StylePriority.UseTextAlignment = False
        lblGodinaOd3.Text = "8"
        lblGodinaOd3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd2
        '
        lblGodinaOd2.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblGodinaOd2.BorderWidth = 1.0!
        lblGodinaOd2.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblGodinaOd2.LocationFloat = New DevExpress.Utils.PointFloat(664.8196!, 85.0!)
        lblGodinaOd2.Name = "lblGodinaOd2"
        lblGodinaOd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblGodinaOd2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblGodinaOd2.StylePriority.UseBorders = False
        lblGodinaOd2.StylePriority.UseBorderWidth = False
        lblGodinaOd2.StylePriority.UseFont = False
        lblGodinaOd2.StylePriority.UseTextAlignment = False
        lblGodinaOd2.Text = "8"
        lblGodinaOd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd1
        '
        lblGodinaOd1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblGodinaOd1.BorderWidth = 1.0!
        lblGodinaOd1.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblGodinaOd1.LocationFloat = New DevExpress.Utils.PointFloat(646.8196!, 85.0!)
        lblGodinaOd1.Name = "lblGodinaOd1"
        lblGodinaOd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblGodinaOd1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblGodinaOd1.StylePriority.UseBorders = False
        lblGodinaOd1.StylePriority.UseBorderWidth = False
        lblGodinaOd1.StylePriority.UseFont = False
        lblGodinaOd1.StylePriority.UseTextAlignment = False
        lblGodinaOd1.Text = "8"
        lblGodinaOd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecDo1
        '
        lblMjesecDo1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblMjesecDo1.BorderWidth = 1.0!
        lblMjesecDo1.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblMjesecDo1.LocationFloat = New DevExpress.Utils.PointFloat(592.8195!, 107.0!)
        lblMjesecDo1.Name = "lblMjesecDo1"
        lblMjesecDo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblMjesecDo1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        lblMjesecDo1.StylePriority.UseBorders = False
        lblMjesecDo1.StylePriority.UseBorderWidth = False
        lblMjesecDo1.StylePriority.UseFont = False
        lblMjesecDo1.StylePriority.UseTextAlignment = False
        lblMjesecDo1.Text = "8"
        lblMjesecDo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecDo2
        '
        lblMjesecDo2.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblMjesecDo2.BorderWidth = 1.0!
        lblMjesecDo2.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblMjesecDo2.LocationFloat = New DevExpress.Utils.PointFloat(610.8196!, 107.0!)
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
        XrLabel29.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(628.8195!, 107.0!)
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
        XrLabel27.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(574.8195!, 107.0!)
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
        lblDanDo2.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblDanDo2.LocationFloat = New DevExpress.Utils.PointFloat(556.8194!, 107.0!)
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
        lblMjesecOd2.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblMjesecOd2.LocationFloat = New DevExpress.Utils.PointFloat(610.8196!, 85.0!)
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
        lblMjesecOd1.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblMjesecOd1.LocationFloat = New DevExpress.Utils.PointFloat(592.8196!, 85.0!)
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
        XrLabel17.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(628.8196!, 85.0!)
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
        'XrLabel15
        '
        XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel15.BorderWidth = 1.0!
        XrLabel15.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(556.8195!, 85.0!)
        XrLabel15.Name = "XrLabel15"
        XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel15.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        XrLabel15.StylePriority.UseBorders = False
        XrLabel15.StylePriority.UseBorderWidth = False
        XrLabel15.StylePriority.UseFont = False
        XrLabel15.StylePriority.UseTextAlignment = False
        XrLabel15.Text = "1"
        XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDanDo1
        '
        lblDanDo1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblDanDo1.BorderWidth = 1.0!
        lblDanDo1.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblDanDo1.LocationFloat = New DevExpress.Utils.PointFloat(538.8194!, 107.0!)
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
        'lblJIB13
        '
        lblJIB13.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB13.BorderWidth = 1.0!
        lblJIB13.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        lblJIB13.LocationFloat = New DevExpress.Utils.PointFloat(692.8195!, 33.0!)
        lblJIB13.Name = "lblJIB13"
        lblJIB13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB13.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        lblJIB13.StylePriority.UseBorders = False
        lblJIB13.StylePriority.UseBorderWidth = False
        lblJIB13.StylePriority.UseFont = False
        lblJIB13.StylePriority.UseTextAlignment = False
        lblJIB13.Text = "8"
        lblJIB13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB12
        '
        lblJIB12.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB12.BorderWidth = 1.0!
        lblJIB12.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        lblJIB12.LocationFloat = New DevExpress.Utils.PointFloat(670.8195!, 33.0!)
        lblJIB12.Name = "lblJIB12"
        lblJIB12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB12.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        lblJIB12.StylePriority.UseBorders = False
        lblJIB12.StylePriority.UseBorderWidth = False
        lblJIB12.StylePriority.UseFont = False
        lblJIB12.StylePriority.UseTextAlignment = False
        lblJIB12.Text = "8"
        lblJIB12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB11
        '
        lblJIB11.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB11.BorderWidth = 1.0!
        lblJIB11.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        lblJIB11.LocationFloat = New DevExpress.Utils.PointFloat(648.8195!, 33.0!)
        lblJIB11.Name = "lblJIB11"
        lblJIB11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB11.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        lblJIB11.StylePriority.UseBorders = False
        lblJIB11.StylePriority.UseBorderWidth = False
        lblJIB11.StylePriority.UseFont = False
        lblJIB11.StylePriority.UseTextAlignment = False
        lblJIB11.Text = "8"
        lblJIB11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB10
        '
        lblJIB10.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB10.BorderWidth = 1.0!
        lblJIB10.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        lblJIB10.LocationFloat = New DevExpress.Utils.PointFloat(626.8195!, 33.0!)
        lblJIB10.Name = "lblJIB10"
        lblJIB10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB10.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        lblJIB10.StylePriority.UseBorders = False
        lblJIB10.StylePriority.UseBorderWidth = False
        lblJIB10.StylePriority.UseFont = False
        lblJIB10.StylePriority.UseTextAlignment = False
        lblJIB10.Text = "8"
        lblJIB10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB9
        '
        lblJIB9.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB9.BorderWidth = 1.0!
        lblJIB9.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        lblJIB9.LocationFloat = New DevExpress.Utils.PointFloat(604.8194!, 33.0!)
        lblJIB9.Name = "lblJIB9"
        lblJIB9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB9.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        lblJIB9.StylePriority.UseBorders = False
        lblJIB9.StylePriority.UseBorderWidth = False
        lblJIB9.StylePriority.UseFont = False
        lblJIB9.StylePriority.UseTextAlignment = False
        lblJIB9.Text = "8"
        lblJIB9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB8
        '
        lblJIB8.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB8.BorderWidth = 1.0!
        lblJIB8.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        lblJIB8.LocationFloat = New DevExpress.Utils.PointFloat(582.8193!, 33.0!)
        lblJIB8.Name = "lblJIB8"
        lblJIB8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB8.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        lblJIB8.StylePriority.UseBorders = False
        lblJIB8.StylePriority.UseBorderWidth = False
        lblJIB8.StylePriority.UseFont = False
        lblJIB8.StylePriority.UseTextAlignment = False
        lblJIB8.Text = "8"
        lblJIB8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB7
        '
        lblJIB7.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB7.BorderWidth = 1.0!
        lblJIB7.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        lblJIB7.LocationFloat = New DevExpress.Utils.PointFloat(560.8194!, 33.0!)
        lblJIB7.Name = "lblJIB7"
        lblJIB7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB7.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        lblJIB7.StylePriority.UseBorders = False
        lblJIB7.StylePriority.UseBorderWidth = False
        lblJIB7.StylePriority.UseFont = False
        lblJIB7.StylePriority.UseTextAlignment = False
        lblJIB7.Text = "8"
        lblJIB7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB6
        '
        lblJIB6.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB6.BorderWidth = 1.0!
        lblJIB6.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        lblJIB6.LocationFloat = New DevExpress.Utils.PointFloat(538.8194!, 33.0!)
        lblJIB6.Name = "lblJIB6"
        lblJIB6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB6.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        lblJIB6.StylePriority.UseBorders = False
        lblJIB6.StylePriority.UseBorderWidth = False
        lblJIB6.StylePriority.UseFont = False
        lblJIB6.StylePriority.UseTextAlignment = False
        lblJIB6.Text = "8"
        lblJIB6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB5
        '
        lblJIB5.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB5.BorderWidth = 1.0!
        lblJIB5.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        lblJIB5.LocationFloat = New DevExpress.Utils.PointFloat(516.8194!, 33.0!)
        lblJIB5.Name = "lblJIB5"
        lblJIB5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB5.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        lblJIB5.StylePriority.UseBorders = False
        lblJIB5.StylePriority.UseBorderWidth = False
        lblJIB5.StylePriority.UseFont = False
        lblJIB5.StylePriority.UseTextAlignment = False
        lblJIB5.Text = "8"
        lblJIB5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB4
        '
        lblJIB4.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB4.BorderWidth = 1.0!
        lblJIB4.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        lblJIB4.LocationFloat = New DevExpress.Utils.PointFloat(494.8194!, 33.0!)
        lblJIB4.Name = "lblJIB4"
        lblJIB4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB4.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        lblJIB4.StylePriority.UseBorders = False
        lblJIB4.StylePriority.UseBorderWidth = False
        lblJIB4.StylePriority.UseFont = False
        lblJIB4.StylePriority.UseTextAlignment = False
        lblJIB4.Text = "8"
        lblJIB4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB3
        '
        lblJIB3.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB3.BorderWidth = 1.0!
        lblJIB3.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        lblJIB3.LocationFloat = New DevExpress.Utils.PointFloat(472.8194!, 33.0!)
        lblJIB3.Name = "lblJIB3"
        lblJIB3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB3.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        lblJIB3.StylePriority.UseBorders = False
        lblJIB3.StylePriority.UseBorderWidth = False
        lblJIB3.StylePriority.UseFont = False
        lblJIB3.StylePriority.UseTextAlignment = False
        lblJIB3.Text = "8"
        lblJIB3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB2
        '
        lblJIB2.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB2.BorderWidth = 1.0!
        lblJIB2.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        lblJIB2.LocationFloat = New DevExpress.Utils.PointFloat(450.8194!, 33.0!)
        lblJIB2.Name = "lblJIB2"
        lblJIB2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB2.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        lblJIB2.StylePriority.UseBorders = False
        lblJIB2.StylePriority.UseBorderWidth = False
        lblJIB2.StylePriority.UseFont = False
        lblJIB2.StylePriority.UseTextAlignment = False
        lblJIB2.Text = "8"
        lblJIB2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine3
        '
        XrLine3.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        XrLine3.LineWidth = 2.0!
        XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(744.9999!, 27.86106!)
        XrLine3.Name = "XrLine3"
        XrLine3.SizeF = New System.Drawing.SizeF(2.0!, 105.0902!)
        '
        'XrLine2
        '
        XrLine2.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        XrLine2.LineWidth = 2.0!
        XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 27.86115!)
        XrLine2.Name = "XrLine2"
        XrLine2.SizeF = New System.Drawing.SizeF(2.0!, 105.0901!)
        '
        'XrLine1
        '
        XrLine1.LineWidth = 2.0!
        XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.86108!)
        XrLine1.Name = "XrLine1"
        XrLine1.SizeF = New System.Drawing.SizeF(746.9999!, 2.0!)
        '
        'XrLabel24
        '
        XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel24.BorderWidth = 1.0!
        XrLabel24.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(538.8195!, 85.0!)
        XrLabel24.Name = "XrLabel24"
        XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel24.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        XrLabel24.StylePriority.UseBorders = False
        XrLabel24.StylePriority.UseBorderWidth = False
        XrLabel24.StylePriority.UseFont = False
        XrLabel24.StylePriority.UseTextAlignment = False
        XrLabel24.Text = "0"
        XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel23
        '
        XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel23.BorderWidth = 1.0!
        XrLabel23.Font = New Font("Tahoma", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(574.8195!, 85.0!)
        XrLabel23.Name = "XrLabel23"
        XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel23.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        XrLabel23.StylePriority.UseBorders = False
        XrLabel23.StylePriority.UseBorderWidth = False
        XrLabel23.StylePriority.UseFont = False
        XrLabel23.StylePriority.UseTextAlignment = False
        XrLabel23.Text = "/"
        XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblVrstaDjelatnosti
        '
        lblVrstaDjelatnosti.Borders = DevExpress.XtraPrinting.BorderSide.Right
        lblVrstaDjelatnosti.BorderWidth = 1.0!
        lblVrstaDjelatnosti.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        lblVrstaDjelatnosti.LocationFloat = New DevExpress.Utils.PointFloat(2.000014!, 111.236!)
        lblVrstaDjelatnosti.Name = "lblVrstaDjelatnosti"
        lblVrstaDjelatnosti.Padding = New DevExpress.XtraPrinting.PaddingInfo(40, 2, 0, 0, 100.0!)
        lblVrstaDjelatnosti.SizeF = New System.Drawing.SizeF(501.2949!, 21.71525!)
        lblVrstaDjelatnosti.StylePriority.UseBorders = False
        lblVrstaDjelatnosti.StylePriority.UseBorderWidth = False
        lblVrstaDjelatnosti.StylePriority.UseFont = False
        lblVrstaDjelatnosti.StylePriority.UsePadding = False
        lblVrstaDjelatnosti.StylePriority.UseTextAlignment = False
        lblVrstaDjelatnosti.Text = "52698"
        lblVrstaDjelatnosti.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel19
        '
        XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.Right
        XrLabel19.BorderWidth = 1.0!
        XrLabel19.Font = New Font("Tahoma", 7.0!)
        XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(2.000014!, 93.86107!)
        XrLabel19.Name = "XrLabel19"
        XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel19.SizeF = New System.Drawing.SizeF(501.2949!, 17.37495!)
        XrLabel19.StylePriority.UseBorders = False
        XrLabel19.StylePriority.UseBorderWidth = False
        XrLabel19.StylePriority.UseFont = False
        XrLabel19.StylePriority.UsePadding = False
        XrLabel19.StylePriority.UseTextAlignment = False
        XrLabel19.Text = "6) Vrsta djelatnosti (Šifra, naziv)"
        XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel18
        '
        XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.Top
        XrLabel18.BorderWidth = 1.0!
        XrLabel18.Font = New Font("Tahoma", 7.0!)
        XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(504.0!, 60.86111!)
        XrLabel18.Name = "XrLabel18"
        XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel18.SizeF = New System.Drawing.SizeF(240.8401!, 14.0!)
        XrLabel18.StylePriority.UseBorders = False
        XrLabel18.StylePriority.UseBorderWidth = False
        XrLabel18.StylePriority.UseFont = False
        XrLabel18.StylePriority.UseTextAlignment = False
        XrLabel18.Text = "5) Period (od/do) - (Dan/Mjesec/Godina)"
        XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblOpcina
        '
        lblOpcina.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblOpcina.BorderWidth = 1.0!
        lblOpcina.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        lblOpcina.LocationFloat = New DevExpress.Utils.PointFloat(324.3056!, 60.86105!)
        lblOpcina.Name = "lblOpcina"
        lblOpcina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblOpcina.SizeF = New System.Drawing.SizeF(178.9892!, 32.99997!)
        lblOpcina.StylePriority.UseBorders = False
        lblOpcina.StylePriority.UseBorderWidth = False
        lblOpcina.StylePriority.UseFont = False
        lblOpcina.StylePriority.UseTextAlignment = False
        lblOpcina.Text = "Centar - Sarajevo"
        lblOpcina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel16
        '
        XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel16.BorderWidth = 1.0!
        XrLabel16.Font = New Font("Tahoma", 7.0!)
        XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(237.3264!, 60.86108!)
        XrLabel16.Name = "XrLabel16"
        XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel16.SizeF = New System.Drawing.SizeF(86.97916!, 32.99995!)
        XrLabel16.StylePriority.UseBorders = False
        XrLabel16.StylePriority.UseBorderWidth = False
        XrLabel16.StylePriority.UseFont = False
        XrLabel16.StylePriority.UsePadding = False
        XrLabel16.StylePriority.UseTextAlignment = False
        XrLabel16.Text = "4) Općina"
        XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAdresa
        '
        lblAdresa.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblAdresa.BorderWidth = 1.0!
        lblAdresa.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        lblAdresa.LocationFloat = New DevExpress.Utils.PointFloat(56.5972!, 60.86108!)
        lblAdresa.Name = "lblAdresa"
        lblAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblAdresa.SizeF = New System.Drawing.SizeF(180.7292!, 32.99996!)
        lblAdresa.StylePriority.UseBorders = False
        lblAdresa.StylePriority.UseBorderWidth = False
        lblAdresa.StylePriority.UseFont = False
        lblAdresa.StylePriority.UseTextAlignment = False
        lblAdresa.Text = "Ulica Primjera 1"
        lblAdresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel14
        '
        XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        XrLabel14.BorderWidth = 1.0!
        XrLabel14.Font = New Font("Tahoma", 7.0!)
        XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(2.000014!, 60.86111!)
        XrLabel14.Name = "XrLabel14"
        XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel14.SizeF = New System.Drawing.SizeF(54.59718!, 32.99995!)
        XrLabel14.StylePriority.UseBorders = False
        XrLabel14.StylePriority.UseBorderWidth = False
        XrLabel14.StylePriority.UseFont = False
        XrLabel14.StylePriority.UsePadding = False
        XrLabel14.StylePriority.UseTextAlignment = False
        XrLabel14.Text = "3) Adresa"
        XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblJIB1
        '
        lblJIB1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        lblJIB1.BorderWidth = 1.0!
        lblJIB1.Font = New Font("Tahoma", 12.0!, FontStyle.Bold)
        lblJIB1.LocationFloat = New DevExpress.Utils.PointFloat(428.8194!, 33.0!)
        lblJIB1.Name = "lblJIB1"
        lblJIB1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblJIB1.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        lblJIB1.StylePriority.UseBorders = False
        lblJIB1.StylePriority.UseBorderWidth = False
        lblJIB1.StylePriority.UseFont = False
        lblJIB1.StylePriority.UseTextAlignment = False
        lblJIB1.Text = "8"
        lblJIB1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDIO1
        '
        lblDIO1.BorderWidth = 1.0!
        lblDIO1.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        lblDIO1.LocationFloat = New DevExpress.Utils.PointFloat(2.000131!, 0.0!)
        lblDIO1.Name = "lblDIO1"
        lblDIO1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblDIO1.SizeF = New System.Drawing.SizeF(742.9998!, 22.0!)
        lblDIO1.StylePriority.UseBorderWidth = False
        lblDIO1.StylePriority.UseFont = False
        lblDIO1.StylePriority.UseTextAlignment = False
        lblDIO1.Text = "Dio 1 - Podaci o isplatiocu"
        lblDIO1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel7
        '
        XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel7.BorderWidth = 1.0!
        XrLabel7.Font = New Font("Tahoma", 7.0!)
        XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(2.000014!, 27.86117!)
        XrLabel7.Name = "XrLabel7"
        XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel7.SizeF = New System.Drawing.SizeF(54.59719!, 32.99995!)
        XrLabel7.StylePriority.UseBorders = False
        XrLabel7.StylePriority.UseBorderWidth = False
        XrLabel7.StylePriority.UseFont = False
        XrLabel7.StylePriority.UsePadding = False
        XrLabel7.StylePriority.UseTextAlignment = False
        XrLabel7.Text = "1) Naziv"
        XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFirma
        '
        lblFirma.Borders = DevExpress.XtraPrinting.BorderSide.Right
        lblFirma.BorderWidth = 1.0!
        lblFirma.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        lblFirma.LocationFloat = New DevExpress.Utils.PointFloat(56.5972!, 27.86109!)
        lblFirma.Name = "lblFirma"
        lblFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblFirma.SizeF = New System.Drawing.SizeF(303.125!, 32.99997!)
        lblFirma.StylePriority.UseBorders = False
        lblFirma.StylePriority.UseBorderWidth = False
        lblFirma.StylePriority.UseFont = False
        lblFirma.StylePriority.UseTextAlignment = False
        lblFirma.Text = "lorneTra d.o.o. Sarajevo"
        lblFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel9
        '
        XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel9.BorderWidth = 1.0!
        XrLabel9.Font = New Font("Tahoma", 7.0!)
        XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(359.7222!, 27.86109!)
        XrLabel9.Name = "XrLabel9"
        XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        XrLabel9.SizeF = New System.Drawing.SizeF(56.59723!, 32.99995!)
        XrLabel9.StylePriority.UseBorders = False
        XrLabel9.StylePriority.UseBorderWidth = False
        XrLabel9.StylePriority.UseFont = False
        XrLabel9.StylePriority.UsePadding = False
        XrLabel9.StylePriority.UseTextAlignment = False
        XrLabel9.Text = "2) JIB/JMB"
        XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TopMargin
        '
        TopMargin.HeightF = 50.0!
        TopMargin.Name = "TopMargin"
        TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        BottomMargin.HeightF = 60.0!
        BottomMargin.Name = "BottomMargin"
        BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PlateDataSet1
        '
        PlateDataSet1.DataSetName = "PlateDataSet"
        PlateDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageHeader
        '
        PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrLabel5, lblPodNaslov, XrLabel3, XrLabel2, XrLabel1})
        PageHeader.Name = "PageHeader"
        '
        'XrLabel5
        '
        XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel5.BorderWidth = 2.0!
        XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(594.4583!, 0.0!)
        XrLabel5.Multiline = True
        XrLabel5.Name = "XrLabel5"
        XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel5.SizeF = New System.Drawing.SizeF(152.5417!, 100.0!)
        XrLabel5.StylePriority.UseBorders = False
        XrLabel5.StylePriority.UseBorderWidth = False
        XrLabel5.StylePriority.UseTextAlignment = False
        XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPodNaslov
        '
        lblPodNaslov.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        lblPodNaslov.BorderWidth = 2.0!
        lblPodNaslov.Font = New Font("Tahoma", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        lblPodNaslov.LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 67.00001!)
        lblPodNaslov.Name = "lblPodNaslov"
        lblPodNaslov.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblPodNaslov.SizeF = New System.Drawing.SizeF(445.4999!, 32.99999!)
        lblPodNaslov.StylePriority.UseBorders = False
        lblPodNaslov.StylePriority.UseBorderWidth = False
        lblPodNaslov.StylePriority.UseFont = False
        lblPodNaslov.StylePriority.UseTextAlignment = False
        lblPodNaslov.Text = "po osnovu drugih samostalnih djelatnosti"
        lblPodNaslov.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        XrLabel3.Font = New Font("Tahoma", 15.75!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
        XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 23.00002!)
        XrLabel3.Name = "XrLabel3"
        XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel3.SizeF = New System.Drawing.SizeF(445.5!, 44.00002!)
        XrLabel3.StylePriority.UseFont = False
        XrLabel3.StylePriority.UseTextAlignment = False
        XrLabel3.Text = "Specifikacija uz isplatu primanja"
        XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        XrLabel2.BorderWidth = 2.0!
        XrLabel2.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 0.0!)
        XrLabel2.Name = "XrLabel2"
        XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel2.SizeF = New System.Drawing.SizeF(445.4999!, 23.0!)
        XrLabel2.StylePriority.UseBorders = False
        XrLabel2.StylePriority.UseBorderWidth = False
        XrLabel2.StylePriority.UseFont = False
        XrLabel2.StylePriority.UseTextAlignment = False
        XrLabel2.Text = "Obrazac 2003"
        XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        XrLabel1.BorderWidth = 2.0!
        XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        XrLabel1.Multiline = True
        XrLabel1.Name = "XrLabel1"
        XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel1.SizeF = New System.Drawing.SizeF(148.9583!, 100.0!)
        XrLabel1.StylePriority.UseBorders = False
        XrLabel1.StylePriority.UseBorderWidth = False
        XrLabel1.StylePriority.UseTextAlignment = False
        XrLabel1.Text = "Bosna i Hercegovina" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FEDERACIJA BOSNE I HERCEGOVINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Federalno ministarstvo financi" &
    "ja/finansija" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "POREZNA UPRAVA"
        XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'UgovorSpecifikacijaReport
        '
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Detail, TopMargin, BottomMargin, PageHeader})
        DataMember = "UgovorOD"
        DataSource = PlateDataSet1
        Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
        Margins = New Printing.Margins(40, 40, 50, 60)
        PageHeight = 1169
        PageWidth = 827
        PaperKind = Printing.PaperKind.A4
        ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Version = "20.2"
        CType(PlateDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
