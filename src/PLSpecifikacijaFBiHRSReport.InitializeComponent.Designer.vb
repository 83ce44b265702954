Partial Class PLSpecifikacijaFBiHRSReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupnoDoprinosiFBIH = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNEZTotalFBiH = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZDRTotalFBiH = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupneObavezeText = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel107 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel91 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel89 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel87 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel85 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel83 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine12 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel63 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIzjavaDole = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupnoDoprinosi = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPorez = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine11 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine10 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblNEZTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZDRTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPIOTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDIO5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUkupneObavezeFBIHText = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel104 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel103 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel102 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPIOUkupnoText = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel100 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel98 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel99 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel96 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel97 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel95 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel94 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel93 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDoprinosiFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel92 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZDRDOD = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel90 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPIODOD = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel88 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNEZF = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel86 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZDRF = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel84 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPIOF = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel82 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDIO4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel80 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel79 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPIODodText = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel77 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel76 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPIOFText = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel74 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel73 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel72 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel71 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel70 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel69 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel68 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel66 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel67 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel65 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDoprinosiRadnik = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel64 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNEZR = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel62 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZDRR = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPIOR = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPIORText = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDIO3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDIO2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIzuzeciTacka10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBruto = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaDo3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaDo4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaDo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaDo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaOd4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaOd3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaOd2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGodinaOd1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjesecDo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjesecDo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDanDo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjesecOd2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjesecOd1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDanDo1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblBrutoY = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBrutoX = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBrojZaposlenih = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVrstaDjelatnosti = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOpcina = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDIO1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PlateDataSet1 = New LineWin.PlateDataSet()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPodNaslov = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrLabel11, Me.XrLabel21, Me.XrLabel6, Me.XrLabel20, Me.XrLabel25, Me.lblUkupnoDoprinosiFBIH, Me.lblNEZTotalFBiH, Me.lblZDRTotalFBiH, Me.lblUkupneObavezeText, Me.XrLabel107, Me.XrLabel91, Me.XrLabel89, Me.XrLabel87, Me.XrLabel85, Me.XrLabel83, Me.XrLine12, Me.XrLabel63, Me.XrLabel61, Me.lblIzjavaDole, Me.lblUkupnoDoprinosi, Me.lblPorez, Me.XrLine11, Me.XrLine10, Me.lblNEZTotal, Me.lblZDRTotal, Me.lblPIOTotal, Me.lblDIO5, Me.lblUkupneObavezeFBIHText, Me.XrLabel104, Me.XrLabel103, Me.XrLabel102, Me.lblPIOUkupnoText, Me.XrLabel100, Me.XrLabel98, Me.XrLabel99, Me.XrLabel96, Me.XrLabel97, Me.XrLine9, Me.XrLine8, Me.XrLabel95, Me.XrLabel94, Me.XrLabel93, Me.lblDoprinosiFirma, Me.XrLabel92, Me.lblZDRDOD, Me.XrLabel90, Me.lblPIODOD, Me.XrLabel88, Me.lblNEZF, Me.XrLabel86, Me.lblZDRF, Me.XrLabel84, Me.lblPIOF, Me.XrLabel82, Me.lblDIO4, Me.XrLabel80, Me.XrLabel79, Me.lblPIODodText, Me.XrLabel77, Me.XrLabel76, Me.lblPIOFText, Me.XrLine7, Me.XrLabel74, Me.XrLabel73, Me.XrLabel72, Me.XrLabel71, Me.XrLabel70, Me.XrLabel69, Me.XrLabel68, Me.XrLabel66, Me.XrLabel67, Me.XrLine6, Me.XrLabel65, Me.lblDoprinosiRadnik, Me.XrLabel64, Me.lblNEZR, Me.XrLabel62, Me.lblZDRR, Me.XrLabel60, Me.lblPIOR, Me.XrLabel58, Me.XrLabel57, Me.XrLabel56, Me.XrLabel55, Me.lblPIORText, Me.lblDIO3, Me.XrLabel52, Me.XrLabel51, Me.XrLabel50, Me.XrLabel49, Me.XrLabel48, Me.XrLabel47, Me.XrLabel46, Me.XrLabel45, Me.XrLine5, Me.XrLine4, Me.XrLabel44, Me.XrLabel43, Me.XrLabel42, Me.XrLabel41, Me.lblDIO2, Me.XrLabel39, Me.XrLabel38, Me.XrLabel37, Me.XrLabel36, Me.XrLabel35, Me.XrLabel34, Me.XrLabel33, Me.lblIzuzeciTacka10, Me.XrLabel31, Me.XrLabel30, Me.XrLabel28, Me.XrLabel26, Me.XrLabel13, Me.lblBruto, Me.XrLabel8, Me.lblGodinaDo3, Me.lblGodinaDo4, Me.lblGodinaDo1, Me.lblGodinaDo2, Me.lblGodinaOd4, Me.lblGodinaOd3, Me.lblGodinaOd2, Me.lblGodinaOd1, Me.lblMjesecDo1, Me.lblMjesecDo2, Me.XrLabel29, Me.XrLabel27, Me.lblDanDo2, Me.lblMjesecOd2, Me.lblMjesecOd1, Me.XrLabel17, Me.XrLabel15, Me.lblDanDo1, Me.lblJIB13, Me.lblJIB12, Me.lblJIB11, Me.lblJIB10, Me.lblJIB9, Me.lblJIB8, Me.lblJIB7, Me.lblJIB6, Me.lblJIB5, Me.lblJIB4, Me.lblJIB3, Me.lblJIB2, Me.XrLabel22, Me.XrLine3, Me.XrLine2, Me.XrLine1, Me.lblBrutoY, Me.XrLabel12, Me.lblBrutoX, Me.XrLabel10, Me.XrLabel24, Me.XrLabel23, Me.lblBrojZaposlenih, Me.lblVrstaDjelatnosti, Me.XrLabel19, Me.XrLabel18, Me.lblOpcina, Me.XrLabel16, Me.lblAdresa, Me.XrLabel14, Me.lblJIB1, Me.lblDIO1, Me.XrLabel7, Me.lblFirma, Me.XrLabel9})
        Me.Detail.HeightF = 979.3333!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.BorderWidth = 1.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(516.8193!, 177.3263!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(22.47913!, 15.29164!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseBorderWidth = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "13)"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel11.BorderWidth = 1.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(542.3402!, 177.3263!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(18.47913!, 15.29164!)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseBorderWidth = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = " "
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel21.BorderWidth = 1.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(570.3402!, 177.3263!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(166.6597!, 15.29167!)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseBorderWidth = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "Konsolidacija privrednih društava"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.BorderWidth = 1.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(516.8194!, 196.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(22.47913!, 15.29167!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseBorderWidth = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "14)"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel20.BorderWidth = 1.0!
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(542.3402!, 196.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(18.47906!, 15.29164!)
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseBorderWidth = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = " "
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel25.BorderWidth = 1.0!
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(570.3402!, 196.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(166.6597!, 15.29169!)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseBorderWidth = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "Po osnovu dugovanja sport. kolektiva"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblUkupnoDoprinosiFBIH
        '
        Me.lblUkupnoDoprinosiFBIH.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblUkupnoDoprinosiFBIH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUkupnoDoprinosiFBIH.LocationFloat = New DevExpress.Utils.PointFloat(503.3!, 805.8407!)
        Me.lblUkupnoDoprinosiFBIH.Name = "lblUkupnoDoprinosiFBIH"
        Me.lblUkupnoDoprinosiFBIH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupnoDoprinosiFBIH.SizeF = New System.Drawing.SizeF(241.4594!, 23.0!)
        Me.lblUkupnoDoprinosiFBIH.StylePriority.UseBorders = False
        Me.lblUkupnoDoprinosiFBIH.StylePriority.UseFont = False
        Me.lblUkupnoDoprinosiFBIH.StylePriority.UseTextAlignment = False
        Me.lblUkupnoDoprinosiFBIH.Text = "lblUkupnoDoprinosiFBIH"
        Me.lblUkupnoDoprinosiFBIH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNEZTotalFBiH
        '
        Me.lblNEZTotalFBiH.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNEZTotalFBiH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNEZTotalFBiH.LocationFloat = New DevExpress.Utils.PointFloat(503.3!, 742.6739!)
        Me.lblNEZTotalFBiH.Name = "lblNEZTotalFBiH"
        Me.lblNEZTotalFBiH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNEZTotalFBiH.SizeF = New System.Drawing.SizeF(241.54!, 21.0!)
        Me.lblNEZTotalFBiH.StylePriority.UseBorders = False
        Me.lblNEZTotalFBiH.StylePriority.UseFont = False
        Me.lblNEZTotalFBiH.StylePriority.UseTextAlignment = False
        Me.lblNEZTotalFBiH.Text = "lblNEZTotalFBiH"
        Me.lblNEZTotalFBiH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblZDRTotalFBiH
        '
        Me.lblZDRTotalFBiH.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblZDRTotalFBiH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblZDRTotalFBiH.LocationFloat = New DevExpress.Utils.PointFloat(503.3!, 700.6739!)
        Me.lblZDRTotalFBiH.Name = "lblZDRTotalFBiH"
        Me.lblZDRTotalFBiH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZDRTotalFBiH.SizeF = New System.Drawing.SizeF(241.54!, 21.0!)
        Me.lblZDRTotalFBiH.StylePriority.UseBorders = False
        Me.lblZDRTotalFBiH.StylePriority.UseFont = False
        Me.lblZDRTotalFBiH.StylePriority.UseTextAlignment = False
        Me.lblZDRTotalFBiH.Text = "lblZDRTotalFBiH"
        Me.lblZDRTotalFBiH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblUkupneObavezeText
        '
        Me.lblUkupneObavezeText.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUkupneObavezeText.BorderWidth = 1.0!
        Me.lblUkupneObavezeText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblUkupneObavezeText.LocationFloat = New DevExpress.Utils.PointFloat(51.74119!, 784.8407!)
        Me.lblUkupneObavezeText.Name = "lblUkupneObavezeText"
        Me.lblUkupneObavezeText.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lblUkupneObavezeText.SizeF = New System.Drawing.SizeF(451.5592!, 21.0!)
        Me.lblUkupneObavezeText.StylePriority.UseBorders = False
        Me.lblUkupneObavezeText.StylePriority.UseBorderWidth = False
        Me.lblUkupneObavezeText.StylePriority.UseFont = False
        Me.lblUkupneObavezeText.StylePriority.UsePadding = False
        Me.lblUkupneObavezeText.StylePriority.UseTextAlignment = False
        Me.lblUkupneObavezeText.Text = "Ukupne obaveze (26 + 27 + 28 + 29)"
        Me.lblUkupneObavezeText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel107
        '
        Me.XrLabel107.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel107.BorderWidth = 1.0!
        Me.XrLabel107.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel107.LocationFloat = New DevExpress.Utils.PointFloat(51.74119!, 742.6739!)
        Me.XrLabel107.Name = "XrLabel107"
        Me.XrLabel107.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel107.SizeF = New System.Drawing.SizeF(451.5592!, 21.0!)
        Me.XrLabel107.StylePriority.UseBorders = False
        Me.XrLabel107.StylePriority.UseBorderWidth = False
        Me.XrLabel107.StylePriority.UseFont = False
        Me.XrLabel107.StylePriority.UsePadding = False
        Me.XrLabel107.StylePriority.UseTextAlignment = False
        Me.XrLabel107.Text = "Od čega doprinosi za osiguranje od nezaposlenosti u F BiH (28 x stopa)"
        Me.XrLabel107.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel91
        '
        Me.XrLabel91.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel91.BorderWidth = 1.0!
        Me.XrLabel91.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel91.LocationFloat = New DevExpress.Utils.PointFloat(51.74119!, 700.6739!)
        Me.XrLabel91.Name = "XrLabel91"
        Me.XrLabel91.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel91.SizeF = New System.Drawing.SizeF(451.5592!, 21.0!)
        Me.XrLabel91.StylePriority.UseBorders = False
        Me.XrLabel91.StylePriority.UseBorderWidth = False
        Me.XrLabel91.StylePriority.UseFont = False
        Me.XrLabel91.StylePriority.UsePadding = False
        Me.XrLabel91.StylePriority.UseTextAlignment = False
        Me.XrLabel91.Text = "Od čega doprinosi za zdravstveno osiguranje u F BiH (27 x stopa)"
        Me.XrLabel91.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel89
        '
        Me.XrLabel89.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel89.BorderWidth = 1.0!
        Me.XrLabel89.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel89.LocationFloat = New DevExpress.Utils.PointFloat(2.084128!, 784.8407!)
        Me.XrLabel89.Name = "XrLabel89"
        Me.XrLabel89.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel89.SizeF = New System.Drawing.SizeF(49.65572!, 21.0!)
        Me.XrLabel89.StylePriority.UseBorders = False
        Me.XrLabel89.StylePriority.UseBorderWidth = False
        Me.XrLabel89.StylePriority.UseFont = False
        Me.XrLabel89.StylePriority.UsePadding = False
        Me.XrLabel89.StylePriority.UseTextAlignment = False
        Me.XrLabel89.Text = "30"
        Me.XrLabel89.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel87
        '
        Me.XrLabel87.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel87.BorderWidth = 1.0!
        Me.XrLabel87.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel87.LocationFloat = New DevExpress.Utils.PointFloat(2.083333!, 763.6739!)
        Me.XrLabel87.Name = "XrLabel87"
        Me.XrLabel87.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel87.SizeF = New System.Drawing.SizeF(49.65572!, 21.0!)
        Me.XrLabel87.StylePriority.UseBorders = False
        Me.XrLabel87.StylePriority.UseBorderWidth = False
        Me.XrLabel87.StylePriority.UseFont = False
        Me.XrLabel87.StylePriority.UsePadding = False
        Me.XrLabel87.StylePriority.UseTextAlignment = False
        Me.XrLabel87.Text = "29"
        Me.XrLabel87.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel85
        '
        Me.XrLabel85.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel85.BorderWidth = 1.0!
        Me.XrLabel85.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel85.LocationFloat = New DevExpress.Utils.PointFloat(2.079995!, 742.6739!)
        Me.XrLabel85.Name = "XrLabel85"
        Me.XrLabel85.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel85.SizeF = New System.Drawing.SizeF(49.65572!, 21.0!)
        Me.XrLabel85.StylePriority.UseBorders = False
        Me.XrLabel85.StylePriority.UseBorderWidth = False
        Me.XrLabel85.StylePriority.UseFont = False
        Me.XrLabel85.StylePriority.UsePadding = False
        Me.XrLabel85.StylePriority.UseTextAlignment = False
        Me.XrLabel85.Text = "28 a)"
        Me.XrLabel85.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel83
        '
        Me.XrLabel83.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel83.BorderWidth = 2.0!
        Me.XrLabel83.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel83.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 948.0!)
        Me.XrLabel83.Name = "XrLabel83"
        Me.XrLabel83.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.XrLabel83.SizeF = New System.Drawing.SizeF(747.0!, 31.33331!)
        Me.XrLabel83.StylePriority.UseBorders = False
        Me.XrLabel83.StylePriority.UseBorderWidth = False
        Me.XrLabel83.StylePriority.UseFont = False
        Me.XrLabel83.StylePriority.UsePadding = False
        Me.XrLabel83.Text = "Napomena: Polje 9) u skladu sa čl. 11. i 12. Pravilnika o primjeni odredaba Zakon" &
    "a o porezu na dohodak"
        '
        'XrLine12
        '
        Me.XrLine12.LineWidth = 2.0!
        Me.XrLine12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 944.6741!)
        Me.XrLine12.Name = "XrLine12"
        Me.XrLine12.SizeF = New System.Drawing.SizeF(746.9999!, 2.0!)
        '
        'XrLabel63
        '
        Me.XrLabel63.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel63.LocationFloat = New DevExpress.Utils.PointFloat(539.2985!, 901.8841!)
        Me.XrLabel63.Name = "XrLabel63"
        Me.XrLabel63.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 6, 0, 100.0!)
        Me.XrLabel63.SizeF = New System.Drawing.SizeF(205.4609!, 42.78998!)
        Me.XrLabel63.StylePriority.UseBorders = False
        Me.XrLabel63.StylePriority.UsePadding = False
        Me.XrLabel63.Text = "Datum"
        '
        'XrLabel61
        '
        Me.XrLabel61.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(2.084128!, 901.8825!)
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 6, 0, 100.0!)
        Me.XrLabel61.SizeF = New System.Drawing.SizeF(537.2144!, 42.79156!)
        Me.XrLabel61.StylePriority.UseBorders = False
        Me.XrLabel61.StylePriority.UsePadding = False
        Me.XrLabel61.Text = "Potpis obveznika"
        '
        'lblIzjavaDole
        '
        Me.lblIzjavaDole.LocationFloat = New DevExpress.Utils.PointFloat(2.084128!, 858.0491!)
        Me.lblIzjavaDole.Name = "lblIzjavaDole"
        Me.lblIzjavaDole.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.lblIzjavaDole.SizeF = New System.Drawing.SizeF(742.7538!, 43.83331!)
        Me.lblIzjavaDole.StylePriority.UsePadding = False
        Me.lblIzjavaDole.Text = "Upoznat sam sa svim sankcijama propisanim Zakonom i drugim propisima, izjavljujem " &
    "da su podaci navedeni u ovoj specifikaciji uključujući sve priloge tačni, potpuni" &
    " i jasni."
        '
        'lblUkupnoDoprinosi
        '
        Me.lblUkupnoDoprinosi.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblUkupnoDoprinosi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUkupnoDoprinosi.LocationFloat = New DevExpress.Utils.PointFloat(503.3!, 784.8407!)
        Me.lblUkupnoDoprinosi.Name = "lblUkupnoDoprinosi"
        Me.lblUkupnoDoprinosi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupnoDoprinosi.SizeF = New System.Drawing.SizeF(241.54!, 21.0!)
        Me.lblUkupnoDoprinosi.StylePriority.UseBorders = False
        Me.lblUkupnoDoprinosi.StylePriority.UseFont = False
        Me.lblUkupnoDoprinosi.StylePriority.UseTextAlignment = False
        Me.lblUkupnoDoprinosi.Text = "lblUkupnoDoprinosi"
        Me.lblUkupnoDoprinosi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPorez
        '
        Me.lblPorez.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPorez.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.POR_IZNOS", "{0:n2}")})
        Me.lblPorez.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPorez.LocationFloat = New DevExpress.Utils.PointFloat(503.3!, 763.6739!)
        Me.lblPorez.Name = "lblPorez"
        Me.lblPorez.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPorez.SizeF = New System.Drawing.SizeF(241.54!, 21.0!)
        Me.lblPorez.StylePriority.UseBorders = False
        Me.lblPorez.StylePriority.UseFont = False
        Me.lblPorez.StylePriority.UseTextAlignment = False
        Me.lblPorez.Text = "lblPorez"
        Me.lblPorez.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine11
        '
        Me.XrLine11.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine11.LineWidth = 2.0!
        Me.XrLine11.LocationFloat = New DevExpress.Utils.PointFloat(744.9999!, 858.0491!)
        Me.XrLine11.Name = "XrLine11"
        Me.XrLine11.SizeF = New System.Drawing.SizeF(2.0!, 86.62488!)
        '
        'XrLine10
        '
        Me.XrLine10.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine10.LineWidth = 2.0!
        Me.XrLine10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 858.0491!)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.SizeF = New System.Drawing.SizeF(2.0!, 86.62494!)
        '
        'lblNEZTotal
        '
        Me.lblNEZTotal.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNEZTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNEZTotal.LocationFloat = New DevExpress.Utils.PointFloat(503.3!, 721.6738!)
        Me.lblNEZTotal.Name = "lblNEZTotal"
        Me.lblNEZTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNEZTotal.SizeF = New System.Drawing.SizeF(241.54!, 21.0!)
        Me.lblNEZTotal.StylePriority.UseBorders = False
        Me.lblNEZTotal.StylePriority.UseFont = False
        Me.lblNEZTotal.StylePriority.UseTextAlignment = False
        Me.lblNEZTotal.Text = "lblNEZTotal"
        Me.lblNEZTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblZDRTotal
        '
        Me.lblZDRTotal.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblZDRTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblZDRTotal.LocationFloat = New DevExpress.Utils.PointFloat(503.3!, 679.6739!)
        Me.lblZDRTotal.Name = "lblZDRTotal"
        Me.lblZDRTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZDRTotal.SizeF = New System.Drawing.SizeF(241.5381!, 21.0!)
        Me.lblZDRTotal.StylePriority.UseBorders = False
        Me.lblZDRTotal.StylePriority.UseFont = False
        Me.lblZDRTotal.StylePriority.UseTextAlignment = False
        Me.lblZDRTotal.Text = "lblZDRTotal"
        Me.lblZDRTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPIOTotal
        '
        Me.lblPIOTotal.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPIOTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPIOTotal.LocationFloat = New DevExpress.Utils.PointFloat(503.3!, 658.6738!)
        Me.lblPIOTotal.Name = "lblPIOTotal"
        Me.lblPIOTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPIOTotal.SizeF = New System.Drawing.SizeF(241.5381!, 21.0!)
        Me.lblPIOTotal.StylePriority.UseBorders = False
        Me.lblPIOTotal.StylePriority.UseFont = False
        Me.lblPIOTotal.StylePriority.UseTextAlignment = False
        Me.lblPIOTotal.Text = "lblPIOTotal"
        Me.lblPIOTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDIO5
        '
        Me.lblDIO5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDIO5.BorderWidth = 2.0!
        Me.lblDIO5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDIO5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 828.8407!)
        Me.lblDIO5.Name = "lblDIO5"
        Me.lblDIO5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 3, 100.0!)
        Me.lblDIO5.SizeF = New System.Drawing.SizeF(747.0!, 29.20837!)
        Me.lblDIO5.StylePriority.UseBorders = False
        Me.lblDIO5.StylePriority.UseBorderWidth = False
        Me.lblDIO5.StylePriority.UseFont = False
        Me.lblDIO5.StylePriority.UsePadding = False
        Me.lblDIO5.StylePriority.UseTextAlignment = False
        Me.lblDIO5.Text = "Dio 5 - Izjava poslodavca / isplatioca"
        Me.lblDIO5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'lblUkupneObavezeFBIHText
        '
        Me.lblUkupneObavezeFBIHText.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblUkupneObavezeFBIHText.BorderWidth = 1.0!
        Me.lblUkupneObavezeFBIHText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblUkupneObavezeFBIHText.LocationFloat = New DevExpress.Utils.PointFloat(51.74119!, 805.8408!)
        Me.lblUkupneObavezeFBIHText.Name = "lblUkupneObavezeFBIHText"
        Me.lblUkupneObavezeFBIHText.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lblUkupneObavezeFBIHText.SizeF = New System.Drawing.SizeF(451.5538!, 23.0!)
        Me.lblUkupneObavezeFBIHText.StylePriority.UseBorders = False
        Me.lblUkupneObavezeFBIHText.StylePriority.UseBorderWidth = False
        Me.lblUkupneObavezeFBIHText.StylePriority.UseFont = False
        Me.lblUkupneObavezeFBIHText.StylePriority.UsePadding = False
        Me.lblUkupneObavezeFBIHText.StylePriority.UseTextAlignment = False
        Me.lblUkupneObavezeFBIHText.Text = "Od čega ukupne obaveze u F BiH (26 + 27 a) + 28 a) + 29)"
        Me.lblUkupneObavezeFBIHText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel104
        '
        Me.XrLabel104.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel104.BorderWidth = 1.0!
        Me.XrLabel104.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel104.LocationFloat = New DevExpress.Utils.PointFloat(51.74119!, 763.6739!)
        Me.XrLabel104.Name = "XrLabel104"
        Me.XrLabel104.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel104.SizeF = New System.Drawing.SizeF(451.5592!, 21.0!)
        Me.XrLabel104.StylePriority.UseBorders = False
        Me.XrLabel104.StylePriority.UseBorderWidth = False
        Me.XrLabel104.StylePriority.UseFont = False
        Me.XrLabel104.StylePriority.UsePadding = False
        Me.XrLabel104.StylePriority.UseTextAlignment = False
        Me.XrLabel104.Text = "Porez na dohodak"
        Me.XrLabel104.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel103
        '
        Me.XrLabel103.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel103.BorderWidth = 1.0!
        Me.XrLabel103.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel103.LocationFloat = New DevExpress.Utils.PointFloat(51.74119!, 721.6738!)
        Me.XrLabel103.Name = "XrLabel103"
        Me.XrLabel103.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel103.SizeF = New System.Drawing.SizeF(451.5592!, 21.0!)
        Me.XrLabel103.StylePriority.UseBorders = False
        Me.XrLabel103.StylePriority.UseBorderWidth = False
        Me.XrLabel103.StylePriority.UseFont = False
        Me.XrLabel103.StylePriority.UsePadding = False
        Me.XrLabel103.StylePriority.UseTextAlignment = False
        Me.XrLabel103.Text = "Doprinosi za osiguranje od nezaposlenosti (18 + 22)"
        Me.XrLabel103.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel102
        '
        Me.XrLabel102.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel102.BorderWidth = 1.0!
        Me.XrLabel102.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel102.LocationFloat = New DevExpress.Utils.PointFloat(51.74119!, 679.6739!)
        Me.XrLabel102.Name = "XrLabel102"
        Me.XrLabel102.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel102.SizeF = New System.Drawing.SizeF(451.5592!, 21.0!)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
