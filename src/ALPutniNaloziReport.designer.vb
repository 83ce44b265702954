Partial Class ALPutniNaloziReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine3 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine4 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine5 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine6 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine7 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine8 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine9 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine10 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine11 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine12 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine13 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine14 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine15 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine16 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine17 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine18 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine19 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine20 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine21 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine22 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine23 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine24 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine25 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine26 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine27 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine28 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine29 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel63 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel62 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel59 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrShape29 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape28 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape27 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape26 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape25 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape24 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape23 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape22 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape21 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape20 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape19 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape18 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape17 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape16 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape15 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape14 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape13 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape12 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape11 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape10 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape9 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape8 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape7 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape6 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape5 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape4 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape3 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape2 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrShape1 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirmaDrzava = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirmaGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirmaAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDATUM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBROJ = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtUvezisa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOTP = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PIzvjestaji1 = New LineWin.PIzvjestaji()
        CType(Me.PIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel63, Me.XrLabel62, Me.XrLabel61, Me.XrLabel60, Me.XrLabel59, Me.XrLabel58, Me.XrLabel57, Me.XrLabel56, Me.XrLabel55, Me.XrLabel54, Me.XrLabel53, Me.XrLabel52, Me.XrLabel51, Me.XrLabel50, Me.XrLabel49, Me.XrLabel48, Me.XrLabel47, Me.XrLabel46, Me.XrLabel45, Me.XrLabel44, Me.XrLabel43, Me.XrLabel42, Me.XrShape29, Me.XrShape28, Me.XrShape27, Me.XrShape26, Me.XrShape25, Me.XrShape24, Me.XrShape23, Me.XrShape22, Me.XrShape21, Me.XrShape20, Me.XrShape19, Me.XrShape18, Me.XrShape17, Me.XrShape16, Me.XrShape15, Me.XrShape14, Me.XrShape13, Me.XrShape12, Me.XrShape11, Me.XrShape10, Me.XrShape9, Me.XrShape8, Me.XrShape7, Me.XrShape6, Me.XrShape5, Me.XrShape4, Me.XrShape3, Me.XrShape2, Me.XrShape1, Me.XrLabel41, Me.XrLabel40, Me.XrLabel39, Me.XrLabel36, Me.XrLabel37, Me.XrLabel38, Me.XrLabel33, Me.XrLabel34, Me.XrLabel35, Me.XrLabel32, Me.XrLabel31, Me.XrLabel30, Me.XrLabel29, Me.XrLabel28, Me.XrLabel27, Me.XrLabel10, Me.XrLabel26, Me.XrLabel25, Me.XrLabel24, Me.XrLabel23, Me.XrLabel22, Me.XrLabel21, Me.XrLabel20, Me.XrLabel19, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel9, Me.XrLabel8, Me.XrLabel6, Me.XrLabel5, Me.txtMojaFirmaDrzava, Me.txtMojaFirmaGrad, Me.txtMojaFirmaAdresa, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.txtMojaFirma, Me.XrLabel7, Me.lblDATUM, Me.lblBROJ, Me.lbl2, Me.txtUvezisa, Me.lblOTP, Me.XrLabel1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 2013.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel63
        '
        Me.XrLabel63.CanGrow = False
        Me.XrLabel63.Dpi = 254.0!
        Me.XrLabel63.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel63.LocationFloat = New DevExpress.Utils.PointFloat(1078.23!, 1783.229!)
        Me.XrLabel63.Name = "XrLabel63"
        Me.XrLabel63.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel63.SizeF = New System.Drawing.SizeF(341.7697!, 45.1908!)
        Me.XrLabel63.StylePriority.UseFont = False
        Me.XrLabel63.StylePriority.UseTextAlignment = False
        Me.XrLabel63.Text = "Obračunao:"
        Me.XrLabel63.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel63.WordWrap = False
        '
        'XrLabel62
        '
        Me.XrLabel62.CanGrow = False
        Me.XrLabel62.Dpi = 254.0!
        Me.XrLabel62.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel62.LocationFloat = New DevExpress.Utils.PointFloat(723.2291!, 1783.229!)
        Me.XrLabel62.Name = "XrLabel62"
        Me.XrLabel62.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel62.SizeF = New System.Drawing.SizeF(341.7697!, 45.1908!)
        Me.XrLabel62.StylePriority.UseFont = False
        Me.XrLabel62.StylePriority.UseTextAlignment = False
        Me.XrLabel62.Text = "Likvidirao:"
        Me.XrLabel62.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel62.WordWrap = False
        '
        'XrLabel61
        '
        Me.XrLabel61.CanGrow = False
        Me.XrLabel61.Dpi = 254.0!
        Me.XrLabel61.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(368.2303!, 1783.229!)
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel61.SizeF = New System.Drawing.SizeF(341.7697!, 45.1908!)
        Me.XrLabel61.StylePriority.UseFont = False
        Me.XrLabel61.StylePriority.UseTextAlignment = False
        Me.XrLabel61.Text = "Odobrio:"
        Me.XrLabel61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel61.WordWrap = False
        '
        'XrLabel60
        '
        Me.XrLabel60.CanGrow = False
        Me.XrLabel60.Dpi = 254.0!
        Me.XrLabel60.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(13.2303!, 1783.229!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(341.7697!, 45.1908!)
        Me.XrLabel60.StylePriority.UseFont = False
        Me.XrLabel60.StylePriority.UseTextAlignment = False
        Me.XrLabel60.Text = "Isplatio:"
        Me.XrLabel60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel60.WordWrap = False
        '
        'XrLabel59
        '
        Me.XrLabel59.CanGrow = False
        Me.XrLabel59.Dpi = 254.0!
        Me.XrLabel59.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel59.LocationFloat = New DevExpress.Utils.PointFloat(13.23001!, 1716.229!)
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel59.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel59.SizeF = New System.Drawing.SizeF(873.2495!, 45.19092!)
        Me.XrLabel59.StylePriority.UseFont = False
        Me.XrLabel59.StylePriority.UseTextAlignment = False
        Me.XrLabel59.Text = "Ostaje za isplatu - povrat"
        Me.XrLabel59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel59.WordWrap = False
        '
        'XrLabel58
        '
        Me.XrLabel58.CanGrow = False
        Me.XrLabel58.Dpi = 254.0!
        Me.XrLabel58.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(13.2303!, 1663.611!)
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel58.SizeF = New System.Drawing.SizeF(873.2495!, 45.19092!)
        Me.XrLabel58.StylePriority.UseFont = False
        Me.XrLabel58.StylePriority.UseTextAlignment = False
        Me.XrLabel58.Text = "Primio dana .................. u .................. KM.................."
        Me.XrLabel58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel58.WordWrap = False
        '
        'XrLabel57
        '
        Me.XrLabel57.CanGrow = False
        Me.XrLabel57.Dpi = 254.0!
        Me.XrLabel57.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(13.23001!, 1618.42!)
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel57.SizeF = New System.Drawing.SizeF(873.2495!, 45.19092!)
        Me.XrLabel57.StylePriority.UseFont = False
        Me.XrLabel57.StylePriority.UseTextAlignment = False
        Me.XrLabel57.Text = "Primio dana .................. u .................. KM.................."
        Me.XrLabel57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel57.WordWrap = False
        '
        'XrLabel56
        '
        Me.XrLabel56.CanGrow = False
        Me.XrLabel56.Dpi = 254.0!
        Me.XrLabel56.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(13.2303!, 1573.229!)
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel56.SizeF = New System.Drawing.SizeF(873.2495!, 45.19092!)
        Me.XrLabel56.StylePriority.UseFont = False
        Me.XrLabel56.StylePriority.UseTextAlignment = False
        Me.XrLabel56.Text = "Primio dana .................. u .................. KM.................."
        Me.XrLabel56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel56.WordWrap = False
        '
        'XrLabel55
        '
        Me.XrLabel55.CanGrow = False
        Me.XrLabel55.Dpi = 254.0!
        Me.XrLabel55.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(13.23001!, 1514.809!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(991.7698!, 45.19104!)
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.StylePriority.UseTextAlignment = False
        Me.XrLabel55.Text = "UKUPNI TROŠKOVI PUTOVANJA KM"
        Me.XrLabel55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel55.WordWrap = False
        '
        'XrLabel54
        '
        Me.XrLabel54.CanGrow = False
        Me.XrLabel54.Dpi = 254.0!
        Me.XrLabel54.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel54.LocationFloat = New DevExpress.Utils.PointFloat(13.2303!, 1274.809!)
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel54.SizeF = New System.Drawing.SizeF(986.7697!, 45.19104!)
        Me.XrLabel54.StylePriority.UseFont = False
        Me.XrLabel54.StylePriority.UseTextAlignment = False
        Me.XrLabel54.Text = "C) Ostali izdatci (uz dokumentaciju)"
        Me.XrLabel54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel54.WordWrap = False
        '
        'XrLabel53
        '
        Me.XrLabel53.CanGrow = False
        Me.XrLabel53.Dpi = 254.0!
        Me.XrLabel53.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel53.LocationFloat = New DevExpress.Utils.PointFloat(13.2303!, 1218.809!)
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel53.SizeF = New System.Drawing.SizeF(736.7697!, 45.19092!)
        Me.XrLabel53.StylePriority.UseFont = False
        Me.XrLabel53.StylePriority.UseTextAlignment = False
        Me.XrLabel53.Text = "% dodatak na ........................................"
        Me.XrLabel53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel53.WordWrap = False
        '
        'XrLabel52
        '
        Me.XrLabel52.CanGrow = False
        Me.XrLabel52.Dpi = 254.0!
        Me.XrLabel52.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(13.23026!, 1157.229!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(736.7697!, 45.19092!)
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.StylePriority.UseTextAlignment = False
        Me.XrLabel52.Text = "% dodatak na dnevnice .........................."
        Me.XrLabel52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel52.WordWrap = False
        '
        'XrLabel51
        '
        Me.XrLabel51.CanGrow = False
        Me.XrLabel51.Dpi = 254.0!
        Me.XrLabel51.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(13.23001!, 1098.809!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(736.7697!, 45.19092!)
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.StylePriority.UseTextAlignment = False
        Me.XrLabel51.Text = ".................. dnevnice po KM .................."
        Me.XrLabel51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel51.WordWrap = False
        '
        'XrLabel50
        '
        Me.XrLabel50.CanGrow = False
        Me.XrLabel50.Dpi = 254.0!
        Me.XrLabel50.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(13.23001!, 1034.809!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(410.2287!, 45.19086!)
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.StylePriority.UseTextAlignment = False
        Me.XrLabel50.Text = "B) Dnevnice"
        Me.XrLabel50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel50.WordWrap = False
        '
        'XrLabel49
        '
        Me.XrLabel49.CanGrow = False
        Me.XrLabel49.Dpi = 254.0!
        Me.XrLabel49.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(505.4796!, 673.2292!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(410.2287!, 45.19086!)
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        Me.XrLabel49.Text = "Iznos"
        Me.XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel49.WordWrap = False
        '
        'XrLabel48
        '
        Me.XrLabel48.CanGrow = False
        Me.XrLabel48.Dpi = 254.0!
        Me.XrLabel48.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(13.23001!, 673.2292!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(492.2495!, 45.19086!)
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.StylePriority.UseTextAlignment = False
        Me.XrLabel48.Text = "Relacija"
        Me.XrLabel48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel48.WordWrap = False
        '
        'XrLabel47
        '
        Me.XrLabel47.CanGrow = False
        Me.XrLabel47.Dpi = 254.0!
        Me.XrLabel47.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(13.23001!, 614.8091!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(410.2287!, 45.19086!)
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.StylePriority.UseTextAlignment = False
        Me.XrLabel47.Text = "A) Vrsta karata"
        Me.XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel47.WordWrap = False
        '
        'XrLabel46
        '
        Me.XrLabel46.CanGrow = False
        Me.XrLabel46.Dpi = 254.0!
        Me.XrLabel46.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(1009.771!, 1600.0!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(410.2287!, 45.19086!)
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.StylePriority.UseTextAlignment = False
        Me.XrLabel46.Text = "Ukupno akontacije"
        Me.XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel46.WordWrap = False
        '
        'XrLabel45
        '
        Me.XrLabel45.CanGrow = False
        Me.XrLabel45.Dpi = 254.0!
        Me.XrLabel45.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(1009.771!, 1367.896!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(410.2287!, 45.19086!)
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        Me.XrLabel45.Text = "ostali izdaci"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel45.WordWrap = False
        '
        'XrLabel44
        '
        Me.XrLabel44.CanGrow = False
        Me.XrLabel44.Dpi = 254.0!
        Me.XrLabel44.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(1013.229!, 1127.125!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(410.2287!, 45.19086!)
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.StylePriority.UseTextAlignment = False
        Me.XrLabel44.Text = "dnevnice"
        Me.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel44.WordWrap = False
        '
        'XrLabel43
        '
        Me.XrLabel43.CanGrow = False
        Me.XrLabel43.Dpi = 254.0!
        Me.XrLabel43.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(1013.229!, 974.8092!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(410.2287!, 45.19086!)
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.StylePriority.UseTextAlignment = False
        Me.XrLabel43.Text = "vozne karte"
        Me.XrLabel43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel43.WordWrap = False
        '
        'XrLabel42
        '
        Me.XrLabel42.CanGrow = False
        Me.XrLabel42.Dpi = 254.0!
        Me.XrLabel42.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(1013.229!, 628.0382!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(410.2287!, 45.19086!)
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        Me.XrLabel42.Text = "UKUPNO"
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel42.WordWrap = False
        '
        'XrShape29
        '
        Me.XrShape29.Dpi = 254.0!
        Me.XrShape29.LocationFloat = New DevExpress.Utils.PointFloat(749.9999!, 1085.0!)
        Me.XrShape29.Name = "XrShape29"
        Me.XrShape29.Shape = ShapeLine1
        Me.XrShape29.SizeF = New System.Drawing.SizeF(13.22913!, 180.0!)
        '
        'XrShape28
        '
        Me.XrShape28.Dpi = 254.0!
        Me.XrShape28.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 725.0!)
        Me.XrShape28.Name = "XrShape28"
        Me.XrShape28.Shape = ShapeLine2
        Me.XrShape28.SizeF = New System.Drawing.SizeF(13.22919!, 300.0!)
        '
        'XrShape27
        '
        Me.XrShape27.Dpi = 254.0!
        Me.XrShape27.LocationFloat = New DevExpress.Utils.PointFloat(750.0!, 725.0!)
        Me.XrShape27.Name = "XrShape27"
        Me.XrShape27.Shape = ShapeLine3
        Me.XrShape27.SizeF = New System.Drawing.SizeF(13.22919!, 300.0!)
        '
        'XrShape26
        '
        Me.XrShape26.Angle = 270
        Me.XrShape26.Dpi = 254.0!
        Me.XrShape26.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1440.0!)
        Me.XrShape26.Name = "XrShape26"
        Me.XrShape26.Shape = ShapeLine4
        Me.XrShape26.SizeF = New System.Drawing.SizeF(1000.0!, 13.22919!)
        '
        'XrShape25
        '
        Me.XrShape25.Angle = 270
        Me.XrShape25.Dpi = 254.0!
        Me.XrShape25.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1380.0!)
        Me.XrShape25.Name = "XrShape25"
        Me.XrShape25.Shape = ShapeLine5
        Me.XrShape25.SizeF = New System.Drawing.SizeF(1000.0!, 13.22919!)
        '
        'XrShape24
        '
        Me.XrShape24.Angle = 270
        Me.XrShape24.Dpi = 254.0!
        Me.XrShape24.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1320.0!)
        Me.XrShape24.Name = "XrShape24"
        Me.XrShape24.Shape = ShapeLine6
        Me.XrShape24.SizeF = New System.Drawing.SizeF(1000.0!, 13.22919!)
        '
        'XrShape23
        '
        Me.XrShape23.Angle = 270
        Me.XrShape23.Dpi = 254.0!
        Me.XrShape23.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1200.0!)
        Me.XrShape23.Name = "XrShape23"
        Me.XrShape23.Shape = ShapeLine7
        Me.XrShape23.SizeF = New System.Drawing.SizeF(1000.0!, 13.22919!)
        '
        'XrShape22
        '
        Me.XrShape22.Angle = 270
        Me.XrShape22.Dpi = 254.0!
        Me.XrShape22.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1140.0!)
        Me.XrShape22.Name = "XrShape22"
        Me.XrShape22.Shape = ShapeLine8
        Me.XrShape22.SizeF = New System.Drawing.SizeF(1000.0!, 13.22919!)
        '
        'XrShape21
        '
        Me.XrShape21.Angle = 270
        Me.XrShape21.Dpi = 254.0!
        Me.XrShape21.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1080.0!)
        Me.XrShape21.Name = "XrShape21"
        Me.XrShape21.Shape = ShapeLine9
        Me.XrShape21.SizeF = New System.Drawing.SizeF(1000.0!, 13.22919!)
        '
        'XrShape20
        '
        Me.XrShape20.Angle = 270
        Me.XrShape20.Dpi = 254.0!
        Me.XrShape20.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 960.0!)
        Me.XrShape20.Name = "XrShape20"
        Me.XrShape20.Shape = ShapeLine10
        Me.XrShape20.SizeF = New System.Drawing.SizeF(1000.0!, 13.22919!)
        '
        'XrShape19
        '
        Me.XrShape19.Angle = 270
        Me.XrShape19.Dpi = 254.0!
        Me.XrShape19.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 900.0!)
        Me.XrShape19.Name = "XrShape19"
        Me.XrShape19.Shape = ShapeLine11
        Me.XrShape19.SizeF = New System.Drawing.SizeF(1000.0!, 13.22919!)
        '
        'XrShape18
        '
        Me.XrShape18.Angle = 270
        Me.XrShape18.Dpi = 254.0!
        Me.XrShape18.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 840.0!)
        Me.XrShape18.Name = "XrShape18"
        Me.XrShape18.Shape = ShapeLine12
        Me.XrShape18.SizeF = New System.Drawing.SizeF(1000.0!, 13.22919!)
        '
        'XrShape17
        '
        Me.XrShape17.Angle = 270
        Me.XrShape17.Dpi = 254.0!
        Me.XrShape17.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 780.0!)
        Me.XrShape17.Name = "XrShape17"
        Me.XrShape17.Shape = ShapeLine13
        Me.XrShape17.SizeF = New System.Drawing.SizeF(1000.0!, 13.22919!)
        '
        'XrShape16
        '
        Me.XrShape16.Angle = 270
        Me.XrShape16.Dpi = 254.0!
        Me.XrShape16.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 720.0!)
        Me.XrShape16.Name = "XrShape16"
        Me.XrShape16.Shape = ShapeLine14
        Me.XrShape16.SizeF = New System.Drawing.SizeF(1000.0!, 13.22919!)
        '
        'XrShape15
        '
        Me.XrShape15.Angle = 270
        Me.XrShape15.Dpi = 254.0!
        Me.XrShape15.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 660.0!)
        Me.XrShape15.Name = "XrShape15"
        Me.XrShape15.Shape = ShapeLine15
        Me.XrShape15.SizeF = New System.Drawing.SizeF(1000.0!, 13.22919!)
        '
        'XrShape14
        '
        Me.XrShape14.Angle = 270
        Me.XrShape14.Dpi = 254.0!
        Me.XrShape14.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1560.0!)
        Me.XrShape14.Name = "XrShape14"
        Me.XrShape14.Shape = ShapeLine16
        Me.XrShape14.SizeF = New System.Drawing.SizeF(1000.0!, 13.22919!)
        '
        'XrShape13
        '
        Me.XrShape13.Dpi = 254.0!
        Me.XrShape13.LocationFloat = New DevExpress.Utils.PointFloat(1000.0!, 606.0!)
        Me.XrShape13.Name = "XrShape13"
        Me.XrShape13.Shape = ShapeLine17
        Me.XrShape13.SizeF = New System.Drawing.SizeF(13.22919!, 1100.0!)
        '
        'XrShape12
        '
        Me.XrShape12.Dpi = 254.0!
        Me.XrShape12.LocationFloat = New DevExpress.Utils.PointFloat(1065.0!, 1776.0!)
        Me.XrShape12.Name = "XrShape12"
        Me.XrShape12.Shape = ShapeLine18
        Me.XrShape12.SizeF = New System.Drawing.SizeF(13.22913!, 136.0!)
        '
        'XrShape11
        '
        Me.XrShape11.Dpi = 254.0!
        Me.XrShape11.LocationFloat = New DevExpress.Utils.PointFloat(355.0!, 1776.0!)
        Me.XrShape11.Name = "XrShape11"
        Me.XrShape11.Shape = ShapeLine19
        Me.XrShape11.SizeF = New System.Drawing.SizeF(13.22916!, 136.0!)
        '
        'XrShape10
        '
        Me.XrShape10.Dpi = 254.0!
        Me.XrShape10.LocationFloat = New DevExpress.Utils.PointFloat(710.0!, 1776.0!)
        Me.XrShape10.Name = "XrShape10"
        Me.XrShape10.Shape = ShapeLine20
        Me.XrShape10.SizeF = New System.Drawing.SizeF(13.22913!, 136.0!)
        '
        'XrShape9
        '
        Me.XrShape9.Angle = 270
        Me.XrShape9.Dpi = 254.0!
        Me.XrShape9.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1260.0!)
        Me.XrShape9.Name = "XrShape9"
        Me.XrShape9.Shape = ShapeLine21
        Me.XrShape9.SizeF = New System.Drawing.SizeF(1423.187!, 13.22919!)
        '
        'XrShape8
        '
        Me.XrShape8.Angle = 270
        Me.XrShape8.Dpi = 254.0!
        Me.XrShape8.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1020.0!)
        Me.XrShape8.Name = "XrShape8"
        Me.XrShape8.Shape = ShapeLine22
        Me.XrShape8.SizeF = New System.Drawing.SizeF(1423.187!, 13.22919!)
        '
        'XrShape7
        '
        Me.XrShape7.Angle = 270
        Me.XrShape7.Dpi = 254.0!
        Me.XrShape7.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1500.0!)
        Me.XrShape7.Name = "XrShape7"
        Me.XrShape7.Shape = ShapeLine23
        Me.XrShape7.SizeF = New System.Drawing.SizeF(1423.187!, 13.22919!)
        '
        'XrShape6
        '
        Me.XrShape6.Angle = 270
        Me.XrShape6.Dpi = 254.0!
        Me.XrShape6.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1700.0!)
        Me.XrShape6.Name = "XrShape6"
        Me.XrShape6.Shape = ShapeLine24
        Me.XrShape6.SizeF = New System.Drawing.SizeF(1423.187!, 13.22919!)
        '
        'XrShape5
        '
        Me.XrShape5.Angle = 270
        Me.XrShape5.Dpi = 254.0!
        Me.XrShape5.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1770.0!)
        Me.XrShape5.Name = "XrShape5"
        Me.XrShape5.Shape = ShapeLine25
        Me.XrShape5.SizeF = New System.Drawing.SizeF(1423.187!, 13.22919!)
        '
        'XrShape4
        '
        Me.XrShape4.Dpi = 254.0!
        Me.XrShape4.LineWidth = 3
        Me.XrShape4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 605.0!)
        Me.XrShape4.Name = "XrShape4"
        Me.XrShape4.Shape = ShapeLine26
        Me.XrShape4.SizeF = New System.Drawing.SizeF(13.23!, 1307.0!)
        '
        'XrShape3
        '
        Me.XrShape3.Dpi = 254.0!
        Me.XrShape3.LineWidth = 3
        Me.XrShape3.LocationFloat = New DevExpress.Utils.PointFloat(1420.0!, 605.0001!)
        Me.XrShape3.Name = "XrShape3"
        Me.XrShape3.Shape = ShapeLine27
        Me.XrShape3.SizeF = New System.Drawing.SizeF(13.22925!, 1307.0!)
        '
        'XrShape2
        '
        Me.XrShape2.Angle = 270
        Me.XrShape2.Dpi = 254.0!
        Me.XrShape2.LineWidth = 3
        Me.XrShape2.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 1904.024!)
        Me.XrShape2.Name = "XrShape2"
        Me.XrShape2.Shape = ShapeLine28
        Me.XrShape2.SizeF = New System.Drawing.SizeF(1423.187!, 13.22919!)
        '
        'XrShape1
        '
        Me.XrShape1.Angle = 270
        Me.XrShape1.Dpi = 254.0!
        Me.XrShape1.LineWidth = 3
        Me.XrShape1.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 600.0!)
        Me.XrShape1.Name = "XrShape1"
        Me.XrShape1.Shape = ShapeLine29
        Me.XrShape1.SizeF = New System.Drawing.SizeF(1420.0!, 15.0!)
        '
        'XrLabel41
        '
        Me.XrLabel41.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel41.CanGrow = False
        Me.XrLabel41.Dpi = 254.0!
        Me.XrLabel41.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(800.9055!, 500.0!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(530.0836!, 45.19086!)
        Me.XrLabel41.StylePriority.UseBorders = False
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel41.WordWrap = False
        '
        'XrLabel40
        '
        Me.XrLabel40.CanGrow = False
        Me.XrLabel40.Dpi = 254.0!
        Me.XrLabel40.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(737.5407!, 500.0!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(63.36469!, 45.19086!)
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        Me.XrLabel40.Text = "sati"
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel40.WordWrap = False
        '
        'XrLabel39
        '
        Me.XrLabel39.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel39.CanGrow = False
        Me.XrLabel39.Dpi = 254.0!
        Me.XrLabel39.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(374.2501!, 500.0!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(363.2908!, 45.19086!)
        Me.XrLabel39.StylePriority.UseBorders = False
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel39.WordWrap = False
        '
        'XrLabel36
        '
        Me.XrLabel36.CanGrow = False
        Me.XrLabel36.Dpi = 254.0!
        Me.XrLabel36.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(966.1351!, 410.0!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(92.46887!, 45.19086!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = "god. u"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel36.WordWrap = False
        '
        'XrLabel37
        '
        Me.XrLabel37.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel37.CanGrow = False
        Me.XrLabel37.Dpi = 254.0!
        Me.XrLabel37.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(1058.604!, 410.0!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(272.3853!, 45.19086!)
        Me.XrLabel37.StylePriority.UseBorders = False
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel37.WordWrap = False
        '
        'XrLabel38
        '
        Me.XrLabel38.CanGrow = False
        Me.XrLabel38.Dpi = 254.0!
        Me.XrLabel38.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(1330.989!, 410.0!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(92.46887!, 45.19086!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "sati."
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel38.WordWrap = False
        '
        'XrLabel33
        '
        Me.XrLabel33.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel33.CanGrow = False
        Me.XrLabel33.Dpi = 254.0!
        Me.XrLabel33.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(223.4376!, 410.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(514.1031!, 45.19086!)
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel33.WordWrap = False
        '
        'XrLabel34
        '
        Me.XrLabel34.CanGrow = False
        Me.XrLabel34.Dpi = 254.0!
        Me.XrLabel34.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(737.5407!, 410.0!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(63.36481!, 45.19083!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = "20"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel34.WordWrap = False
        '
        'XrLabel35
        '
        Me.XrLabel35.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel35.CanGrow = False
        Me.XrLabel35.Dpi = 254.0!
        Me.XrLabel35.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(800.9056!, 410.0!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(165.2292!, 45.19086!)
        Me.XrLabel35.StylePriority.UseBorders = False
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel35.WordWrap = False
        '
        'XrLabel32
        '
        Me.XrLabel32.CanGrow = False
        Me.XrLabel32.Dpi = 254.0!
        Me.XrLabel32.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(1330.989!, 320.0!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(92.46887!, 45.19086!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "sati."
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel32.WordWrap = False
        '
        'XrLabel31
        '
        Me.XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel31.CanGrow = False
        Me.XrLabel31.Dpi = 254.0!
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(1058.604!, 320.0!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(272.3853!, 45.19086!)
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel31.WordWrap = False
        '
        'XrLabel30
        '
        Me.XrLabel30.CanGrow = False
        Me.XrLabel30.Dpi = 254.0!
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(966.1348!, 320.0!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(92.46887!, 45.19086!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "god. u"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel30.WordWrap = False
        '
        'XrLabel29
        '
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel29.CanGrow = False
        Me.XrLabel29.Dpi = 254.0!
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(800.9056!, 320.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(165.2293!, 45.19086!)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel29.WordWrap = False
        '
        'XrLabel28
        '
        Me.XrLabel28.CanGrow = False
        Me.XrLabel28.Dpi = 254.0!
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(737.5407!, 320.0!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(63.36475!, 45.19086!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "20"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel28.WordWrap = False
        '
        'XrLabel27
        '
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel27.CanGrow = False
        Me.XrLabel27.Dpi = 254.0!
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(294.8752!, 320.0!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(442.6656!, 45.19086!)
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel27.WordWrap = False
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniNalozi.PN_UMJESTO")})
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 1000.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(1189.0!, 58.42004!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "XrLabel10"
        '
        'XrLabel26
        '
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniNalozi.PN_U")})
        Me.XrLabel26.Dpi = 254.0!
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(1918.229!, 1700.0!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(870.7698!, 58.42004!)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.Text = "XrLabel26"
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniNalozi.PN_PRAVAC")})
        Me.XrLabel25.Dpi = 254.0!
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(1918.229!, 1600.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(870.77!, 58.42004!)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.Text = "XrLabel25"
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniNalozi.PN_TROSKOVI")})
        Me.XrLabel24.Dpi = 254.0!
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(1918.229!, 1400.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(870.77!, 58.42004!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.Text = "XrLabel24"
        '
        'XrLabel23
        '
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniNalozi.PN_AKONTACIJA")})
        Me.XrLabel23.Dpi = 254.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(2286.0!, 1300.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(502.999!, 58.41992!)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.Text = "XrLabel23"
        '
        'XrLabel22
        '
        Me.XrLabel22.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniNalozi.PN_TRAJANJE")})
        Me.XrLabel22.Dpi = 254.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(1918.229!, 1200.0!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(870.77!, 58.42017!)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "XrLabel22"
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniNalozi.PN_RADI")})
        Me.XrLabel21.Dpi = 254.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(1918.229!, 1100.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(870.771!, 58.41992!)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.Text = "XrLabel21"
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniNalozi.PN_ZVANJE")})
        Me.XrLabel20.Dpi = 254.0!
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(1918.229!, 786.7708!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(870.7708!, 58.42004!)
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.Text = "XrLabel20"
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniNalozi.PN_VOZAC")})
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(1918.229!, 699.9999!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(870.7708!, 58.4201!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.Text = "XrLabel19"
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(2286.0!, 1840.212!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(421.978!, 77.04126!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "(potpis ovlaštene osobe           za izdavanje putnog naloga)     "
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel17
        '
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.Dpi = 254.0!
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 1700.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(281.6459!, 45.19086!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "U:"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel17.WordWrap = False
        '
        'XrLabel16
        '
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 1600.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(281.6459!, 45.19086!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "Pravac putovanja:"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel16.WordWrap = False
        '
        'XrLabel15
        '
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 1500.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(1188.999!, 45.19092!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Prijevozna sredstva: brzi-putnički voz, avion, vlastito vozilo, vozilo ove ili dru" & _
    "ge ustanove"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel15.WordWrap = False
        '
        'XrLabel14
        '
        Me.XrLabel14.CanGrow = False
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 1400.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(281.6459!, 45.19086!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "Troškovi su na teret:"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel14.WordWrap = False
        '
        'XrLabel13
        '
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 1300.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(660.0!, 45.19092!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Imenovanome se odobrava akontacija u iznosu od:"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel13.WordWrap = False
        '
        'XrLabel12
        '
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 1200.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(281.6459!, 45.19086!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Putovanje će trajati:"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel12.WordWrap = False
        '
        'XrLabel11
        '
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 1100.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(154.6455!, 45.19092!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "radi:"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel11.WordWrap = False
        '
        'XrLabel9
        '
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 900.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(591.2081!, 45.19092!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "otputovaće po službenom poslu u mjesto-a:"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel9.WordWrap = False
        '
        'XrLabel8
        '
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 800.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(281.6459!, 45.19086!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "zvanje-položaj"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel8.WordWrap = False
        '
        'XrLabel6
        '
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 700.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(281.6459!, 45.19086!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Gospodin/Gospođa:"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel6.WordWrap = False
        '
        'XrLabel5
        '
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 550.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(1189.0!, 70.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "NALOG ZA SLUŽBENO PUTOVANJE"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrLabel5.WordWrap = False
        '
        'txtMojaFirmaDrzava
        '
        Me.txtMojaFirmaDrzava.CanGrow = False
        Me.txtMojaFirmaDrzava.Dpi = 254.0!
        Me.txtMojaFirmaDrzava.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtMojaFirmaDrzava.LocationFloat = New DevExpress.Utils.PointFloat(1750.0!, 230.0!)
        Me.txtMojaFirmaDrzava.Name = "txtMojaFirmaDrzava"
        Me.txtMojaFirmaDrzava.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.txtMojaFirmaDrzava.SizeF = New System.Drawing.SizeF(1038.999!, 39.99998!)
        Me.txtMojaFirmaDrzava.StylePriority.UseFont = False
        Me.txtMojaFirmaDrzava.StylePriority.UseTextAlignment = False
        Me.txtMojaFirmaDrzava.Text = "txtMojaFirmaDrzava"
        Me.txtMojaFirmaDrzava.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirmaDrzava.WordWrap = False
        '
        'txtMojaFirmaGrad
        '
        Me.txtMojaFirmaGrad.CanGrow = False
        Me.txtMojaFirmaGrad.Dpi = 254.0!
        Me.txtMojaFirmaGrad.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtMojaFirmaGrad.LocationFloat = New DevExpress.Utils.PointFloat(1750.0!, 190.0!)
        Me.txtMojaFirmaGrad.Name = "txtMojaFirmaGrad"
        Me.txtMojaFirmaGrad.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.txtMojaFirmaGrad.SizeF = New System.Drawing.SizeF(1038.999!, 39.99998!)
        Me.txtMojaFirmaGrad.StylePriority.UseFont = False
        Me.txtMojaFirmaGrad.StylePriority.UseTextAlignment = False
        Me.txtMojaFirmaGrad.Text = "txtMojaFirmaGrad"
        Me.txtMojaFirmaGrad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirmaGrad.WordWrap = False
        '
        'txtMojaFirmaAdresa
        '
        Me.txtMojaFirmaAdresa.CanGrow = False
        Me.txtMojaFirmaAdresa.Dpi = 254.0!
        Me.txtMojaFirmaAdresa.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtMojaFirmaAdresa.LocationFloat = New DevExpress.Utils.PointFloat(1750.0!, 150.0!)
        Me.txtMojaFirmaAdresa.Name = "txtMojaFirmaAdresa"
        Me.txtMojaFirmaAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.txtMojaFirmaAdresa.SizeF = New System.Drawing.SizeF(1039.0!, 39.99998!)
        Me.txtMojaFirmaAdresa.StylePriority.UseFont = False
        Me.txtMojaFirmaAdresa.StylePriority.UseTextAlignment = False
        Me.txtMojaFirmaAdresa.Text = "txtMojaFirmaAdresa"
        Me.txtMojaFirmaAdresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirmaAdresa.WordWrap = False
        '
        'XrLabel4
        '
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 500.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(374.2501!, 45.19092!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Na putu sam proveo-la dana"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel4.WordWrap = False
        '
        'XrLabel3
        '
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 410.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(223.4376!, 45.19089!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Vratio-la sam se"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel3.WordWrap = False
        '
        'XrLabel2
        '
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(2133.994!, 1810.896!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(83.2085!, 42.54504!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "M.P."
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrLabel2.WordWrap = False
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Dpi = 254.0!
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(1750.0!, 60.00005!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(1039.0!, 84.0033!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniNalozi.PN_DATUM", "{0:dd.MM.yyyy}")})
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(1750.0!, 410.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(621.7085!, 49.99997!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "XrLabel7"
        '
        'lblDATUM
        '
        Me.lblDATUM.CanGrow = False
        Me.lblDATUM.Dpi = 254.0!
        Me.lblDATUM.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblDATUM.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 410.0!)
        Me.lblDATUM.Name = "lblDATUM"
        Me.lblDATUM.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDATUM.SizeF = New System.Drawing.SizeF(128.1876!, 49.99997!)
        Me.lblDATUM.StylePriority.UseFont = False
        Me.lblDATUM.StylePriority.UseTextAlignment = False
        Me.lblDATUM.Text = "DATUM:"
        Me.lblDATUM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblDATUM.WordWrap = False
        '
        'lblBROJ
        '
        Me.lblBROJ.CanGrow = False
        Me.lblBROJ.Dpi = 254.0!
        Me.lblBROJ.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblBROJ.LocationFloat = New DevExpress.Utils.PointFloat(1600.0!, 320.0!)
        Me.lblBROJ.Name = "lblBROJ"
        Me.lblBROJ.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblBROJ.SizeF = New System.Drawing.SizeF(128.1876!, 50.0!)
        Me.lblBROJ.StylePriority.UseFont = False
        Me.lblBROJ.StylePriority.UseTextAlignment = False
        Me.lblBROJ.Text = "BROJ:"
        Me.lblBROJ.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblBROJ.WordWrap = False
        '
        'lbl2
        '
        Me.lbl2.CanGrow = False
        Me.lbl2.Dpi = 254.0!
        Me.lbl2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lbl2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 320.0!)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lbl2.SizeF = New System.Drawing.SizeF(294.8752!, 45.19086!)
        Me.lbl2.StylePriority.UseFont = False
        Me.lbl2.StylePriority.UseTextAlignment = False
        Me.lbl2.Text = "Na put sam krenuo-la"
        Me.lbl2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lbl2.WordWrap = False
        '
        'txtUvezisa
        '
        Me.txtUvezisa.CanGrow = False
        Me.txtUvezisa.Dpi = 254.0!
        Me.txtUvezisa.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUvezisa.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 230.0!)
        Me.txtUvezisa.Name = "txtUvezisa"
        Me.txtUvezisa.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.txtUvezisa.SizeF = New System.Drawing.SizeF(1423.458!, 45.19083!)
        Me.txtUvezisa.StylePriority.UseFont = False
        Me.txtUvezisa.StylePriority.UseTextAlignment = False
        Me.txtUvezisa.Text = "U vezi sa putnim nalogom, podnosim slijedeći obračun:"
        Me.txtUvezisa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtUvezisa.WordWrap = False
        '
        'lblOTP
        '
        Me.lblOTP.CanGrow = False
        Me.lblOTP.Dpi = 254.0!
        Me.lblOTP.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblOTP.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 93.79167!)
        Me.lblOTP.Name = "lblOTP"
        Me.lblOTP.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblOTP.SizeF = New System.Drawing.SizeF(1423.458!, 69.00334!)
        Me.lblOTP.StylePriority.UseFont = False
        Me.lblOTP.StylePriority.UseTextAlignment = False
        Me.lblOTP.Text = "OBRAČUN TROŠKOVA PUTOVANJA"
        Me.lblOTP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblOTP.WordWrap = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "dtPutniNalozi.PN_BROJ")})
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1750.0!, 320.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(621.7085!, 50.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 41.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 41.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PIzvjestaji1
        '
        Me.PIzvjestaji1.DataSetName = "PIzvjestaji"
        Me.PIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ALPutniNaloziReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.DataMember = "dtPutniNalozi"
        Me.DataSource = Me.PIzvjestaji1
        Me.Dpi = 254.0!
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(89, 89, 41, 41)
        Me.PageHeight = 2100
        Me.PageWidth = 2970
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 31.75!
        Me.Version = "15.2"
        CType(Me.PIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents XrLabel63 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel62 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel59 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel58 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel53 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrShape29 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape28 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape24 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape23 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape22 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape21 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape20 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape19 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape18 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape17 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrShape16 As DevExpress.XtraReports.UI.XRShape
End Class
